' Runs and records the matches of a bracket form. Each numbered label's click starts that match
' through LanceMatchNo, with this form, frmRep and Tab64DRFAvanceText. It then stores the outcome
' with RangeDonDansTab64DRFresults under the same number. Matches 80 and 81 (third and fifth
' place) instead go through LanceMatchSimple, talking to it only through shared globals:
' NomduRouge, NomDuBlanc and NumMatch go in, and NomDuVainqueur, NomDuPerdant and MatchAnnulé come
' back. Closing saves the panel and gTab and disposes frmRep, while keyboard and picture handlers
' add closing, a magnifier window, merging and copying.
Partial Public Class Form64DRF
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox191 and TextBox192 receive the winner and loser of match 79. TextBox193/194 and
    ''' TextBox195/196 do the same for placement matches 80 and 81, and stay unchanged when those
    ''' end in a draw.
    ''' </summary>
    Friend WithEvents TextBox191 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox192 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox193 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox194 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox195 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox196 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These labels show the placing prefix of a placement match. Match 80 gives "3-" on a draw and
    ''' "4-" otherwise; match 81 gives "5-" or "6-".
    ''' </summary>
    Friend WithEvents Labelc3d As System.Windows.Forms.Label
    Friend WithEvents Labelc5d As System.Windows.Forms.Label

    ''' <summary>
    ''' Each plain handler passes its own label number as the match number, with False and five
    ''' zeros. RangeDonDansTab64DRFresults runs only after LanceMatchNo returns, so it stores
    ''' whatever that match left behind.
    ''' </summary>
    Private Sub Label31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label31.Click

        LanceMatchNo(31, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(31)

    End Sub
    Private Sub Label32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label32.Click

        LanceMatchNo(32, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(32)

    End Sub
    Private Sub Label33_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label33.Click

        LanceMatchNo(33, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(33)

    End Sub
    Private Sub Label34_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label34.Click

        LanceMatchNo(34, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(34)

    End Sub
    Private Sub Label35_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label35.Click

        LanceMatchNo(35, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(35)

    End Sub
    Private Sub Label36_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label36.Click

        LanceMatchNo(36, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(36)

    End Sub
    Private Sub Label37_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label37.Click

        LanceMatchNo(37, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(37)

    End Sub
    Private Sub Label38_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label38.Click

        LanceMatchNo(38, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(38)

    End Sub
    Private Sub Label39_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label39.Click

        LanceMatchNo(39, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(39)

    End Sub
    Private Sub Label40_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label40.Click

        LanceMatchNo(40, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(40)

    End Sub
    Private Sub Label41_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label41.Click

        LanceMatchNo(41, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(41)

    End Sub
    Private Sub Label42_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label42.Click

        LanceMatchNo(42, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(42)

    End Sub
    Private Sub Label43_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label43.Click

        LanceMatchNo(43, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(43)

    End Sub
    Private Sub Label44_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label44.Click

        LanceMatchNo(44, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(44)

    End Sub
    Private Sub Label45_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label45.Click

        LanceMatchNo(45, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(45)

    End Sub
    Private Sub Label46_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label46.Click

        LanceMatchNo(46, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(46)

    End Sub
    Private Sub Label47_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label47.Click

        LanceMatchNo(47, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(47)

    End Sub
    Private Sub Label48_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label48.Click

        LanceMatchNo(48, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(48)

    End Sub
    Private Sub Label49_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label49.Click

        LanceMatchNo(49, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(49)

    End Sub
    Private Sub Label50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label50.Click

        LanceMatchNo(50, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(50)

    End Sub
    Private Sub Label51_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label51.Click

        LanceMatchNo(51, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(51)

    End Sub
    Private Sub Label52_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label52.Click

        LanceMatchNo(52, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(52)

    End Sub
    Private Sub Label53_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label53.Click

        LanceMatchNo(53, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(53)

    End Sub
    Private Sub Label54_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label54.Click

        LanceMatchNo(54, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(54)

    End Sub
    Private Sub Label55_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label55.Click

        LanceMatchNo(55, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(55)

    End Sub
    Private Sub Label56_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label56.Click

        LanceMatchNo(56, Me, frmRep, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64DRFresults(56)

    End Sub
    ''' <summary>
    ''' Matches 57 to 60 set AfficheFinale before launching, so LanceMatchNo can read it. They also
    ''' pass True and four indices that follow one pattern: two consecutive numbers, then the first
    ''' plus 9, then that plus 8. For example, match 57 passes 1, 2, 10, 18 and match 60 passes 7,
    ''' 8, 16, 24.
    ''' </summary>
    Private Sub Label57_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label57.Click

        AfficheFinale = TabLangCur(195)
        LanceMatchNo(57, Me, frmRep, Tab64DRFAvanceText, True, 1, 2, 10, 18, 0)
        RangeDonDansTab64DRFresults(57)

    End Sub
    Private Sub Label58_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label58.Click

        AfficheFinale = TabLangCur(195)
        LanceMatchNo(58, Me, frmRep, Tab64DRFAvanceText, True, 3, 4, 12, 20, 0)
        RangeDonDansTab64DRFresults(58)

    End Sub
    Private Sub Label59_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label59.Click

        AfficheFinale = TabLangCur(195)
        LanceMatchNo(59, Me, frmRep, Tab64DRFAvanceText, True, 5, 6, 14, 22, 0)
        RangeDonDansTab64DRFresults(59)

    End Sub
    Private Sub Label60_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label60.Click

        AfficheFinale = TabLangCur(195)
        LanceMatchNo(60, Me, frmRep, Tab64DRFAvanceText, True, 7, 8, 16, 24, 0)
        RangeDonDansTab64DRFresults(60)

    End Sub
    ''' <summary>
    ''' Matches 75 and 76 take another TabLangCur entry and pass only the last numeric argument: 32
    ''' for match 75 and 30 for match 76.
    ''' </summary>
    Private Sub Label75_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label75.Click

        AfficheFinale = TabLangCur(194)
        LanceMatchNo(75, Me, frmRep, Tab64DRFAvanceText, True, 0, 0, 0, 0, 32)
        RangeDonDansTab64DRFresults(75)

    End Sub
    Private Sub Label76_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label76.Click

        AfficheFinale = TabLangCur(194)
        LanceMatchNo(76, Me, frmRep, Tab64DRFAvanceText, True, 0, 0, 0, 0, 30)
        RangeDonDansTab64DRFresults(76)

    End Sub
    ''' <summary>
    ''' Match 79 passes Me where the others pass frmRep. Its winner and loser names are read from
    ''' the globals right after LanceMatchNo, before they can be overwritten.
    ''' </summary>
    Private Sub Label79_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label79.Click

        AfficheFinale = TabLangCur(193)
        LanceMatchNo(79, Me, Me, Tab64DRFAvanceText, False, 0, 0, 0, 0, 0)
        TextBox191.Text = NomDuVainqueur
        TextBox192.Text = NomDuPerdant
        RangeDonDansTab64DRFresults(79)

    End Sub
    ''' <summary>
    ''' Both fighters are read from frmRep's TextBox34 (red side) and TextBox33 (white side), so
    ''' that form must still be open.
    ''' </summary>
    Private Sub Label62_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label62.Click ' match de classement 3d place

        AfficheFinale = "3 / 4"
        NomduRouge = frmRep.TextBox34.Text
        NomDuBlanc = frmRep.TextBox33.Text
        NumMatch = "80"
        LanceMatchSimple()
        ' A cancelled match clears the flag so the next match does not see it, then leaves without
        ' saving or recording anything.
        If MatchAnnulé Then
            MatchAnnulé = False
            Return
        End If
        ' On a draw ("Hikiwake") the name boxes keep their previous text and only the prefix
        ' changes.
        If NomDuVainqueur = "Hikiwake" Then
            Labelc3d.Text = "3-"
        Else
            TextBox193.Text = NomDuVainqueur
            TextBox194.Text = NomDuPerdant
            Labelc3d.Text = "4-"
        End If
        ' The panel is saved before the result is recorded under match number 81 or 80, the same
        ' order in both placement handlers.
        SauvePanel()
        RangeDonDansTab64DRFresults(80)

    End Sub
    Private Sub Label61_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label61.Click ' match de classement 5d place

        AfficheFinale = "5 / 6"
        ' Each side is chosen by renvoieIntru from three of frmRep's boxes: TextBox34, 31 and 32
        ' for red, TextBox33, 29 and 30 for white. The rest follows the same steps as match 80.
        NomduRouge = renvoieIntru(frmRep.TextBox34.Text, frmRep.TextBox31.Text, frmRep.TextBox32.Text)
        NomDuBlanc = renvoieIntru(frmRep.TextBox33.Text, frmRep.TextBox29.Text, frmRep.TextBox30.Text)
        NumMatch = "81"
        LanceMatchSimple()
        If MatchAnnulé Then
            MatchAnnulé = False
            Return
        End If
        If NomDuVainqueur = "Hikiwake" Then
            Labelc5d.Text = "5-"
        Else
            TextBox195.Text = NomDuVainqueur
            TextBox196.Text = NomDuPerdant
            Labelc5d.Text = "6-"
        End If
        SauvePanel()
        RangeDonDansTab64DRFresults(81)

    End Sub
    ''' <summary>
    ''' Finds the target box from the number in the sender's name. An odd number is rounded up to
    ''' even, then halved and added to 64, so two neighbouring boxes feed the same one. For example,
    ''' 5 and 6 both give 64 + 3 = 67. Because Temp is always even at the halving, the division
    ''' yields a whole number.
    ''' </summary>
    Private Sub TraiteDblClic(ByVal sender As Object)

        Dim Nombre As Integer
        Nombre = ExtrNb(sender.name)
        Dim Temp As Integer
        Temp = Nombre
        If (Temp Mod 2) = 1 Then Temp = Temp + 1
        Temp = 64 + Temp / 2
        RenvoieCtrl(Temp, Me).Text = RenvoieCtrl(Nombre, Me).Text

    End Sub
    ''' <summary>
    ''' Puts an empty caret at the start of TextBox32 and gives it focus.
    ''' </summary>
    Private Sub FocusBas()

        TextBox32.SelectionStart = 0
        TextBox32.SelectionLength = 0
        TextBox32.Focus()

    End Sub
    ''' <summary>
    ''' Saves the panel and writes gTab to file before disposing frmRep, because the save steps may
    ''' still need that form.
    ''' </summary>
    Private Sub Form64DRF_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed

        SauvePanel()
        SavegTabDnsFich()
        frmRep.Dispose()

    End Sub
    ''' <summary>
    ''' When gTab(5) is "1", the results table is snapshotted into TabTemp first. Only a left click
    ''' prints with ImprR, and then RestorePanel gets that snapshot along with the live table.
    ''' </summary>
    Private Sub LabRGC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        If gTab(5) = "1" Then
            Dim i, j, Nbr, Nbc As Integer
            Nbr = UBound(Tab64DRFresults, 1)
            Nbc = UBound(Tab64DRFresults, 2)
            'on commence par descendre le contenu de Tab64DRFresults dans TabTemp
            ReDim TabTemp(Nbr, Nbc)
            For i = 0 To Nbr
                For j = 0 To Nbc
                    TabTemp(i, j) = Tab64DRFresults(i, j)
                Next
            Next
            If sender.MouseButtons = Windows.Forms.MouseButtons.Left Then
                ImprR(Me, Tab64DRFAvanceText, frmRep, frmRep.Tab64DRFrepAvanceText)
                RestorePanel(Me, Tab64DRFAvanceText, TabTemp, Tab64DRFresults, frmRep, frmRep.Tab64DRFrepAvanceText)
            End If
        End If

        ' For gTab(5) "3" or "4", the same snapshot is taken, but a left click prints through
        ' ImprRjujitsu and RestorePanel is not called.
        If gTab(5) = "3" Or gTab(5) = "4" Then
            Dim i, j, Nbr, Nbc As Integer
            Nbr = UBound(Tab64DRFresults, 1)
            Nbc = UBound(Tab64DRFresults, 2)
            'on commence par descendre le contenu de Tab64DRFresults dans TabTemp
            ReDim TabTemp(Nbr, Nbc)
            For i = 0 To Nbr
                For j = 0 To Nbc
                    TabTemp(i, j) = Tab64DRFresults(i, j)
                Next
            Next

            Select Case e.Button
                Case Windows.Forms.MouseButtons.Left
                    ImprRjujitsu(Me, Tab64DRFAvanceText, frmRep, frmRep.Tab64DRFrepAvanceText)
            End Select

        End If

    End Sub
    ''' <summary>
    ''' Does nothing unless the form was opened in network mode. Otherwise it runs BoutNetW and then
    ''' reruns the Load handler to refresh the display.
    ''' </summary>
    Private Sub ButRéseau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButRéseau.Click

        If OuvertEnRéseau = False Then Return
        Call FrmTempPublic2.BoutNetW()
        Form64DRF_Load(sender, e)

    End Sub
    ''' <summary>
    ''' Escape closes the form. F9 toggles the magnifier. If none is open, a new one is shown
    ''' modally and disposed once it closes; if one exists, it is closed and disposed.
    ''' </summary>
    Private Sub Form64DRF_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        Select Case e.KeyCode
            Case Keys.Escape
                Close()
            Case Keys.F9 ' loupe
                If frmloupe Is Nothing OrElse frmloupe.IsDisposed Then
                    frmloupe = New FormLoupe
                    frmloupe.ShowDialog()
                    frmloupe.Dispose()
                Else
                    frmloupe.Close()
                    frmloupe.Dispose()
                End If

        End Select

        ' The current modifier state is read separately from the first Select, so an Escape or F9
        ' press is handled whatever modifiers are held. Alt+F merges with the category file and
        ' reloads the form so the merged results show. Alt+E runs CopieVers.
        Select Case Windows.Forms.Control.ModifierKeys

            Case Keys.Alt
                Select Case e.KeyCode
                    Case Keys.F 'fusion avec fichier cat
                        FusionAvecgPthFichCat()
                        Form64DRF_Load(sender, e) 'pour réactualiser les résultats
                    Case Keys.E ' copie vers
                        CopieVers()

                End Select

        End Select

    End Sub

    ''' <summary>
    ''' Clicking the picture toggles the magnifier exactly as F9 does.
    ''' </summary>
    Private Sub Pict_loupe_Click(sender As Object, e As System.EventArgs) Handles Pict_loupe.Click

        If frmloupe Is Nothing OrElse frmloupe.IsDisposed Then
            frmloupe = New FormLoupe
            frmloupe.ShowDialog()
            frmloupe.Dispose()
        Else
            frmloupe.Close()
            frmloupe.Dispose()
        End If

    End Sub
End Class
