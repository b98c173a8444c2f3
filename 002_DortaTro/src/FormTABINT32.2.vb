' Runs a 32-entry board form whose numbered text boxes are filled from the shared gTab array. On
' load it restores the 160 saved boxes from gTab(266..425), then overwrites boxes 1 to 32 from
' gTab(74..105), marks empty slots with a dash string and calls LanceMatchRINo for each bout that
' has one. Bout results live in TABINT32Rresults, one row per bout, and
' RangeDonDansTABINT32Rresults writes a result there, pushes it back into gTab and saves gTab to
' file. Closing the form runs the same save pair in the same order. Keyboard shortcuts close the
' form, toggle a magnifier, call FusionAvecgPthFichCat or CopieVers, and double-clicking a box
' copies its text to target boxes listed in TbDestDuDblClic.
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Partial Public Class FormTABINT32
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox156 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox121 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox120 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox119 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox118 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox160 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ButRéseau As System.Windows.Forms.Button
    Friend WithEvents PictPrintIcon As System.Windows.Forms.PictureBox
    Friend WithEvents LabRGC As System.Windows.Forms.Label

    Private Sub FormTABINT32_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' gTab must be refreshed from the boxes before SavegTabDnsFich writes it out; swapping the
        ' two calls would save the values from before this session's edits.
        SauveMatchesTABINT32()
        SavegTabDnsFich()

    End Sub

    Private Sub FormTABINT32_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' Escape closes the form; every other key goes through both the F9 test and the Alt test
        ' below.
        Select Case e.KeyCode

            Case Keys.Escape

                Me.Close()

            Case Else

                If e.KeyCode = Keys.F9 Then

                    ' F9 toggles the magnifier: with no live FormLoupe a new one is shown modally
                    ' and disposed when it returns, otherwise the existing one is closed and
                    ' disposed.
                    If frmloupe Is Nothing OrElse frmloupe.IsDisposed Then

                        frmloupe = New FormLoupe
                        frmloupe.ShowDialog()
                        frmloupe.Dispose()

                    Else

                        frmloupe.Close()
                        frmloupe.Dispose()

                    End If

                End If


                ' ModifierKeys reads the live modifier state, so the Alt cases run only if Alt is
                ' still held when the key is released.
                Select Case Control.ModifierKeys

                    Case Keys.Alt

                        Select Case e.KeyCode


                            ' Keys.E + 1 is Keys.F because letter key codes are consecutive, so
                            ' this case is Alt-F; the Load handler is rerun afterwards so the
                            ' boxes are rebuilt from gTab.
                            Case Keys.E + 1         'alt-F : création d'un pthfichcat avec infos d'un autre
                                FusionAvecgPthFichCat()
                                FormTABINT32_Load(sender, e)

                            Case Keys.E + 0        'alt-E : Charge dans le Presse-Papiers les informations nécessaires à Dart 
                                CopieVers()


                        End Select


                End Select


        End Select


    End Sub


    ''' <summary>
    ''' Also called from the Alt-F shortcut while the form is already shown.
    ''' </summary>
    Private Sub FormTABINT32_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim DestinXed As Integer
        Dim CroixDeButtons As Integer
        Dim Longueur_PrintIcon, Hauteur_PrintIcon As Integer

        Dim Tp As String()
        Dim i As Integer
        Dim NoMatch As Integer

        Dim ICTRL As Integer
        Dim CTRLA As Control
        Dim CTRLB As Control


        ' The form stays hidden while its boxes are rebuilt and is shown again at the end of this
        ' handler.
        Me.Hide()

        ' The icon's size is captured before AjusteAffichage128 runs and reapplied to both the
        ' icon and ButRéseau further down, so those two keep the icon's size from before that
        ' call.
        Longueur_PrintIcon = PictPrintIcon.Width
        Hauteur_PrintIcon = PictPrintIcon.Height

        Call AjusteAffichage128(Me)

        AfficheFinale = ""

        Me.Text = NomCat & " - " & Title


        Call EffaceCTRLTEXTES(Me)


        ' Boxes 1 to 160 first get their saved text from gTab; the loop further down then
        ' overrides boxes 1 to 32.
        Call AfficheMatchesEnregistrésTABINT32()

        Call ChargegTabresults(TABINT32Rresults)


        iCtrl = 0
        ReDim TabCtrls(0)
        ' TabCtrls grows one slot per pass, ending with indices 1 to 160 holding the numbered
        ' boxes; slot 0 is not filled here.
        For iCtrl = 1 To 160

            ReDim Preserve TabCtrls(iCtrl)
            TabCtrls(iCtrl) = RenvoieCtrlTEXT(iCtrl, Me)

        Next


        ' Box i takes gTab(73 + i), so box 1 reads gTab(74) and box 32 reads gTab(105).
        iCtrl = 73
        For i = 1 To 32

            CTRLA = RenvoieCtrlTEXT(i, Me)
            CTRLA.Text = gTab(iCtrl + i)

            Tp = Split(CTRLA.Text, "-")         'en cas de doubles qualifiés en Match d'init ce sont les 2 noms diff
            ' A hyphenated entry is split: with "NAME-XYZW" box i gets "NAME" and box i +
            ' PlusPourIDCol1 gets "XYZ", the first three characters after the hyphen; any text
            ' after a second hyphen is dropped.
            If UBound(Tp) > 0 Then

                RenvoieCtrlTEXT(i, Me).Text = Tp(0)
                RenvoieCtrlTEXT(i + PlusPourIDCol1, Me).Text = Mid(Tp(1), 1, 3)

            End If

        Next

        'si blanc --> tirets, pour qualif en phase finale (DejaQualifié)
        For i = 1 To 32 Step 2

            CTRLA = RenvoieCtrlTEXT(i, Me)
            CTRLB = RenvoieCtrlTEXT(i + 1, Me)

            ' Trim makes a box holding only spaces count as blank too.
            If Trim(CTRLA.Text) = "" Then CTRLA.Text = "- - - - - - - - - - - - - - - - -"
            If Trim(CTRLB.Text) = "" Then CTRLB.Text = "- - - - - - - - - - - - - - - - -"

        Next


        'Recherche, dans les matches d'init, du "- - - - - - - - - - -" signifiant qualif en phase finale
        For i = 1 To 32 Step 2

            CTRLA = RenvoieCtrlTEXT(i, Me)
            CTRLB = RenvoieCtrlTEXT(i + 1, Me)

            ' Because blanks were just turned into the dash string, any bout with an empty slot
            ' matches here.
            If CTRLA.Text = "- - - - - - - - - - - - - - - - -" Or CTRLB.Text = "- - - - - - - - - - - - - - - - -" Then

                ' Int floors i/2, so the pair starting at box i is bout (i+1)/2: i = 1 gives
                ' Int(0.5)+1 = 1, and i = 31 gives 15+1 = 16.
                NoMatch = Int(i / 2) + 1
                LanceMatchRINo(NoMatch, Me, Me, TABINT32AvanceText)

            End If

        Next


        For i = 1 To 32 Step 2

            ' Boxes i and i+1 are bout (i+1)/2, so they go to its row (i-1)/2, the row that
            ' RangeDonDansTABINT32Rresults uses. Only columns 0 and 1 are overwritten; columns 2
            ' and 3 keep the values loaded from ChargegTabresults.
            TABINT32Rresults((i - 1) \ 2, 0) = RenvoieCtrlTEXT(i, Me).Text
            TABINT32Rresults((i - 1) \ 2, 1) = RenvoieCtrlTEXT(i + 1, Me).Text

        Next


        '**************** Positionner le bouton association et le bouton impression

        DestinXed = CInt(TextBox160.Left + TextBox160.Width)
        ' The left is set so the icon's right edge lines up with TextBox160's: for Left 500 and
        ' Width 120 the edge is 620, and a 32-pixel icon starts at 588; ButRéseau gets the same
        ' left.
        CroixDeButtons = DestinXed - Longueur_PrintIcon


        PictPrintIcon.Width = Longueur_PrintIcon
        PictPrintIcon.Height = Hauteur_PrintIcon

        ButRéseau.Width = Longueur_PrintIcon
        ButRéseau.Height = Hauteur_PrintIcon


        PictPrintIcon.Left = CroixDeButtons
        ButRéseau.Left = CroixDeButtons

        TextBox157.Text = Title
        TextBox159.Text = NomCat
        ' TextBox160 shows "Nb=" plus the output of Str, which puts a leading space before
        ' non-negative numbers, so 12 displays as "Nb= 12".
        TextBox158.Text = AAAAMMJJHHMMSSVersDateSys(gTab(4))
        TextBox160.Text = "Nb=" & Str(nConcurrents)

        Call Centre_Ctrl1_Ctrl2(Me, "ButRéseau", "PictPrintIcon", "LabRGC")
        Me.Show()

        ' SelectionLength 0 leaves TextBox1's text unselected once it has focus.
        TextBox1.Focus()
        TextBox1.SelectionLength = 0

    End Sub

    ''' <summary>
    ''' Stores one finished bout from the shared NomduRouge, NomDuBlanc, NomDuVainqueur and points
    ''' values, then saves everything.
    ''' </summary>
    Private Sub RangeDonDansTABINT32Rresults(ByVal NoMatch As Integer)

        ' Bout NoMatch has row NoMatch-1, as the boards read it back from gTab.
        TABINT32Rresults(NoMatch - 1, 0) = NomduRouge
        TABINT32Rresults(NoMatch - 1, 1) = NomDuBlanc

        TABINT32Rresults(NoMatch - 1, 2) = NomDuVainqueur
        ' Column 3 holds winner points, " / ", loser points, so 5 and 2 give "5 / 2".
        TABINT32Rresults(NoMatch - 1, 3) = PointsDuVainqueur & " / " & PointsDuPerdant

        ' The results go through SauveResultsDsgTab and the boxes through SauveMatchesTABINT32
        ' before SavegTabDnsFich writes the file, so the file write must stay last to carry both
        ' updates.
        Call SauveResultsDsgTab(TABINT32Rresults)

        Call SauveMatchesTABINT32()


        Call SavegTabDnsFich()


        ' BoutNetW on FrmTempPublic2 is called only when RemoteActif is set.
        If RemoteActif Then FrmTempPublic2.BoutNetW()

    End Sub

    Private Sub AfficheMatchesEnregistrésTABINT32()

        Dim ICTRL As Integer
        Dim DéplavPtdeBase As Integer

        'pour affichage et init des Matches enregistrés par glissements fiche bleue vers fiche rouge
        'pour éviter réinit à blanc
        ICTRL = 0
        ' Box n maps to gTab(265 + n), so box 1 is gTab(266) and box 160 is gTab(425);
        ' SauveMatchesTABINT32 uses the same mapping in reverse, and the two must stay in step.
        DéplavPtdeBase = 160 + 105     'cad à partir de 265

        For ICTRL = 1 To 160

            RenvoieCtrlTEXT(ICTRL, Me).Text = gTab(DéplavPtdeBase + ICTRL)

        Next


    End Sub
    Private Sub SauveMatchesTABINT32()

        Dim ICTRL As Integer
        Dim DéplavPtdeBase As Integer

        'pour affichage et init des Matches enregistrés par glissements fiche bleue vers fiche rouge
        'pour éviter réinit à blanc
        ICTRL = 0
        DéplavPtdeBase = 265

        For ICTRL = 1 To 160

            ' Same box-to-gTab mapping as AfficheMatchesEnregistrésTABINT32, written the other
            ' way.
            gTab(DéplavPtdeBase + ICTRL) = RenvoieCtrlTEXT(ICTRL, Me).Text

        Next

        ' Slots 1500 to 1507 each join a box from 74..81 with its partner 40 numbers higher by a
        ' hyphen, so "A" and "B" give "A-B" and an empty partner gives "A-".
        gTab(1500) = TextBox74.Text & "-" & TextBox114.Text
        gTab(1501) = TextBox75.Text & "-" & TextBox115.Text
        gTab(1502) = TextBox76.Text & "-" & TextBox116.Text
        gTab(1503) = TextBox77.Text & "-" & TextBox117.Text
        gTab(1504) = TextBox78.Text & "-" & TextBox118.Text
        gTab(1505) = TextBox79.Text & "-" & TextBox119.Text
        gTab(1506) = TextBox80.Text & "-" & TextBox120.Text
        gTab(1507) = TextBox81.Text & "-" & TextBox121.Text

    End Sub

    Private Sub TextBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox1.DoubleClick, TextBox2.DoubleClick, TextBox3.DoubleClick, TextBox4.DoubleClick, TextBox5.DoubleClick, _
    TextBox6.DoubleClick, TextBox7.DoubleClick, TextBox8.DoubleClick, TextBox9.DoubleClick, TextBox10.DoubleClick, _
    TextBox11.DoubleClick, TextBox12.DoubleClick, TextBox13.DoubleClick, TextBox14.DoubleClick, TextBox15.DoubleClick, _
    TextBox16.DoubleClick, TextBox17.DoubleClick, TextBox18.DoubleClick, TextBox19.DoubleClick, TextBox20.DoubleClick, _
    TextBox21.DoubleClick, TextBox22.DoubleClick, TextBox23.DoubleClick, TextBox24.DoubleClick, TextBox25.DoubleClick, _
    TextBox26.DoubleClick, TextBox27.DoubleClick, TextBox28.DoubleClick, TextBox29.DoubleClick, TextBox30.DoubleClick, _
    TextBox31.DoubleClick, TextBox32.DoubleClick, TextBox33.DoubleClick, TextBox34.DoubleClick, TextBox35.DoubleClick, _
    TextBox36.DoubleClick, TextBox37.DoubleClick, TextBox38.DoubleClick, TextBox39.DoubleClick, TextBox40.DoubleClick, _
    TextBox41.DoubleClick, TextBox42.DoubleClick, TextBox43.DoubleClick, TextBox44.DoubleClick, TextBox45.DoubleClick, _
    TextBox46.DoubleClick, TextBox47.DoubleClick, TextBox48.DoubleClick, TextBox49.DoubleClick, TextBox50.DoubleClick, _
    TextBox51.DoubleClick, TextBox52.DoubleClick, TextBox53.DoubleClick, TextBox54.DoubleClick, TextBox55.DoubleClick, _
    TextBox56.DoubleClick, TextBox57.DoubleClick, TextBox58.DoubleClick, TextBox59.DoubleClick, TextBox60.DoubleClick, _
    TextBox61.DoubleClick, TextBox62.DoubleClick, TextBox64.DoubleClick, TextBox65.DoubleClick, TextBox66.DoubleClick, _
    TextBox67.DoubleClick, TextBox68.DoubleClick, TextBox69.DoubleClick, TextBox70.DoubleClick, TextBox71.DoubleClick, _
    TextBox72.DoubleClick, TextBox73.DoubleClick

        Dim i As Integer
        ' Every row whose column 0 equals what SeulsLeschiffres returns for the clicked box's name
        ' is applied, so one box can feed several targets; with no matching row nothing changes.
        For i = 0 To UBound(TbDestDuDblClic)

            If TbDestDuDblClic(i, 0) = SeulsLeschiffres(sender.name) Then

                ' Column 1 of the matching row gives the number of the box that receives the
                ' clicked box's text.
                RenvoieCtrlTEXT(TbDestDuDblClic(i, 1), Me).Text = sender.text   'renvoie le text de lab clic. ex hbdRG6

            End If

        Next

    End Sub

End Class
