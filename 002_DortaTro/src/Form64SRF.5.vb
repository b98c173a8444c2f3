' Each numbered label click starts one match: handlers 31 to 62 and 71 pass their own number to
' LanceMatchNo and then the same number to RangeDonDansTab64SRFresults, while handlers 63 and 64
' take two names from frmRep's text boxes, run LanceMatchSimple and write the result onto this
' form themselves. Several handlers set the shared AfficheFinale before the match starts, and 61
' and 62 pass frmRep and five numbers, so that call also works on the second form. Closing saves
' this form's panel, frmRep's panel and gTab, in that order, before frmRep is disposed. The key
' and picture handlers close the form, open or close a FormLoupe window, and for Alt+F merge then
' reload the form.
Partial Public Class Form64SRF
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label64_Click and Label63_Click do not use these boxes; they read frmRep's boxes with the
    ''' same names, which belong to the other form. FocusBas uses this TextBox32.
    ''' </summary>
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label63_Click fills TextBox95 and TextBox96 with the winner and loser of match 73, but only
    ''' when that match is not "Hikiwake".
    ''' </summary>
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Labelc5d is set to "5-" or "6-" by match 73, and Labelc3d to "3-" or "4-" by match 72. Each
    ''' depends on whether the match was "Hikiwake".
    ''' </summary>
    Friend WithEvents Labelc5d As System.Windows.Forms.Label
    Friend WithEvents Labelc3d As System.Windows.Forms.Label

    ''' <summary>
    ''' Pattern shared by the plain handlers: match 31 runs with this form passed twice, False and
    ''' five zeros. Only after LanceMatchNo returns is the same number given to
    ''' RangeDonDansTab64SRFresults, so that call sees whatever the match left in shared state.
    ''' </summary>
    Private Sub Label31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label31.Click
        LanceMatchNo(31, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(31)
    End Sub


    Private Sub Label32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label32.Click
        LanceMatchNo(32, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(32)

    End Sub

    Private Sub Label33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label33.Click
        LanceMatchNo(33, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(33)

    End Sub


    Private Sub Label34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label34.Click
        LanceMatchNo(34, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(34)

    End Sub

    Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.Click
        LanceMatchNo(35, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(35)

    End Sub

    Private Sub Label36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label36.Click
        LanceMatchNo(36, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(36)

    End Sub

    Private Sub Label37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.Click
        LanceMatchNo(37, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(37)

    End Sub

    Private Sub Label38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.Click
        LanceMatchNo(38, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(38)

    End Sub

    Private Sub Label39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label39.Click
        LanceMatchNo(39, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(39)

    End Sub

    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.Click
        LanceMatchNo(40, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(40)

    End Sub

    Private Sub Label41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label41.Click
        LanceMatchNo(41, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(41)

    End Sub

    Private Sub Label42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label42.Click
        LanceMatchNo(42, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(42)

    End Sub

    Private Sub Label43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label43.Click
        LanceMatchNo(43, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(43)

    End Sub

    Private Sub Label44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label44.Click
        LanceMatchNo(44, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(44)

    End Sub

    Private Sub Label45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label45.Click
        LanceMatchNo(45, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(45)

    End Sub

    Private Sub Label46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label46.Click
        LanceMatchNo(46, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(46)

    End Sub

    Private Sub Label47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label47.Click
        LanceMatchNo(47, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(47)

    End Sub

    Private Sub Label48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label48.Click
        LanceMatchNo(48, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(48)

    End Sub

    Private Sub Label49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label49.Click
        LanceMatchNo(49, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(49)

    End Sub

    Private Sub Label50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label50.Click
        LanceMatchNo(50, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(50)

    End Sub

    Private Sub Label51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label51.Click
        LanceMatchNo(51, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(51)

    End Sub

    Private Sub Label52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label52.Click
        LanceMatchNo(52, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(52)

    End Sub


    Private Sub Label53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label53.Click
        LanceMatchNo(53, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(53)

    End Sub

    Private Sub Label54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label54.Click
        LanceMatchNo(54, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(54)

    End Sub

    Private Sub Label55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label55.Click
        LanceMatchNo(55, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(55)

    End Sub

    Private Sub Label56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label56.Click
        LanceMatchNo(56, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(56)

    End Sub


    ''' <summary>
    ''' AfficheFinale must be set before LanceMatchNo runs. Handlers 57 to 60 all use entry 195 of
    ''' TabLangCur, the current language table.
    ''' </summary>
    Private Sub Label57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label57.Click
        AfficheFinale = TabLangCur(195)
        LanceMatchNo(57, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(57)

    End Sub

    Private Sub Label58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label58.Click
        AfficheFinale = TabLangCur(195)
        LanceMatchNo(58, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(58)

    End Sub

    Private Sub Label59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label59.Click
        AfficheFinale = TabLangCur(195)
        LanceMatchNo(59, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(59)

    End Sub

    Private Sub Label60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label60.Click
        AfficheFinale = TabLangCur(195)
        LanceMatchNo(60, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        RangeDonDansTab64SRFresults(60)

    End Sub


    ''' <summary>
    ''' Matches 61 and 62 use entry 194 and are the only ones that pass frmRep as the second form
    ''' and True. Each also passes its own set of five numbers: 1, 2, 6, 10, 14 here and 3, 4, 8,
    ''' 12, 16 for match 62.
    ''' </summary>
    Private Sub Label61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label61.Click

        AfficheFinale = TabLangCur(194)
        LanceMatchNo(61, Me, frmRep, Tab64SRFAvanceText, True, 1, 2, 6, 10, 14)
        RangeDonDansTab64SRFresults(61)

    End Sub


    Private Sub Label62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label62.Click
        AfficheFinale = TabLangCur(194)
        ' frmRep is activated and redrawn both before and after the match, so it is brought
        ' forward and shows current content on each side of the LanceMatchNo call.
        frmRep.Activate()
        frmRep.Refresh()
        LanceMatchNo(62, Me, frmRep, Tab64SRFAvanceText, True, 3, 4, 8, 12, 16)
        RangeDonDansTab64SRFresults(62)
        frmRep.Activate()
        frmRep.Refresh()

    End Sub

    Private Sub Label71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label71.Click
        AfficheFinale = TabLangCur(193)
        LanceMatchNo(71, Me, Me, Tab64SRFAvanceText, False, 0, 0, 0, 0, 0)
        ' NomDuVainqueur and NomDuPerdant are read straight after LanceMatchNo returns, so the
        ' boxes get whatever values that call left in the shared variables.
        TextBox191.Text = NomDuVainqueur
        TextBox192.Text = NomDuPerdant
        RangeDonDansTab64SRFresults(71)

    End Sub

    Private Sub Label64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label64.Click
        ' AfficheFinale gets a literal here, not a TabLangCur entry. The two names come from
        ' frmRep's TextBox17 and TextBox18.
        AfficheFinale = "3 / 4"

        NomduRouge = frmRep.TextBox17.Text
        NomDuBlanc = frmRep.TextBox18.Text
        NumMatch = "72"
        ' LanceMatchSimple reads NomduRouge, NomDuBlanc and NumMatch, so all three must be set
        ' before this call.
        LanceMatchSimple()
        ' On a cancelled match the flag is only cleared, so the next match does not inherit it;
        ' nothing is saved and no result is stored under 72.
        If MatchAnnulé Then
            MatchAnnulé = False
        Else
            ' Example: if NomDuVainqueur comes back as "Hikiwake", the label shows "3-" and
            ' TextBox193/194 keep their old text. Any other name fills both boxes and the label
            ' shows "4-".
            If NomDuVainqueur = "Hikiwake" Then
                Labelc3d.Text = "3-"
            Else
                TextBox193.Text = NomDuVainqueur
                TextBox194.Text = NomDuPerdant
                Labelc3d.Text = "4-"
            End If
            ' The panel is saved before the result goes under 72, and only on the path where the
            ' match was not cancelled.
            SauvePanel()
            RangeDonDansTab64SRFresults(72)
        End If

    End Sub

    Private Sub Label63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label63.Click
        AfficheFinale = "5 / 6"

        ' Each side's name is what renvoieIntru returns from three of frmRep's boxes: 17, 13, 14
        ' for one side and 18, 15, 16 for the other. The rest follows the same cancel and
        ' "Hikiwake" rules as match 72, with labels "5-" and "6-".
        NomduRouge = renvoieIntru(frmRep.TextBox17.Text, frmRep.TextBox13.Text, frmRep.TextBox14.Text)
        NomDuBlanc = renvoieIntru(frmRep.TextBox18.Text, frmRep.TextBox15.Text, frmRep.TextBox16.Text)
        NumMatch = "73"
        LanceMatchSimple()
        If MatchAnnulé Then
            MatchAnnulé = False
        Else
            If NomDuVainqueur = "Hikiwake" Then
                Labelc5d.Text = "5-"
            Else
                TextBox95.Text = NomDuVainqueur
                TextBox96.Text = NomDuPerdant
                Labelc5d.Text = "6-"
            End If
            SauvePanel()
            RangeDonDansTab64SRFresults(73)
        End If

    End Sub

    Private Sub TraiteDblClic(ByVal sender As Object) 'pas utilisé
        Dim i As Integer

        i = ExtrNb(sender.name)
        Dim j As Integer
        j = i
        If j Mod 2 = 1 Then j = j + 1
        j = 64 + j / 2
        RenvoieCtrl(j, Me).Text = RenvoieCtrl(i, Me).Text
    End Sub

    Private Sub FocusBas()

     
        ' A zero-length selection at position 0 leaves the caret at the start of TextBox32 without
        ' selecting any text, and then the box takes focus.
        TextBox32.SelectionStart = 0
        TextBox32.SelectionLength = 0
        TextBox32.Focus()
       
    End Sub


    Private Sub Form64SRF_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed


        ' Order matters: frmRep.SauvePanel must run before frmRep.Dispose. SavegTabDnsFich runs
        ' after both panels are saved.
        SauvePanel()

        frmRep.SauvePanel()

        SavegTabDnsFich()

        frmRep.Dispose()

    End Sub

    ''' <summary>
    ''' In both branches the whole of Tab64SRFresults is first copied into TabTemp, resized to the
    ''' same upper bounds, so the printing calls work with a snapshot of the results.
    ''' </summary>
    Private Sub LabRGC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        Dim i As Integer
        Dim j As Integer
        Dim L As Integer
        Dim C As Integer

        ' gTab(5) = "1": the button is read late-bound through sender.MouseButtons. After ImprR
        ' prints, RestorePanel gets the TabTemp copy together with Tab64SRFresults and both forms'
        ' AvanceText tables.
        If gTab(5) = "1" Then

            L = UBound(Tab64SRFresults, 1)
            C = UBound(Tab64SRFresults, 2)
            ReDim TabTemp(L, C)


            For i = 0 To L
                For j = 0 To C
                    TabTemp(i, j) = Tab64SRFresults(i, j)
                Next
            Next

            If sender.MouseButtons = Windows.Forms.MouseButtons.Left Then
                ImprR(Me, Tab64SRFAvanceText, frmRep, frmRep.Tab64SRFrepAvanceText)
                RestorePanel(Me, Tab64SRFAvanceText, TabTemp, Tab64SRFresults, frmRep, frmRep.Tab64SRFrepAvanceText)
            End If

        End If

        ' gTab(5) = "3" or "4": here the button comes from e.Button, and a left click only calls
        ' ImprRjujitsu. Any other gTab(5) value does nothing.
        If gTab(5) = "3" Or gTab(5) = "4" Then
            L = UBound(Tab64SRFresults, 1)
            C = UBound(Tab64SRFresults, 2)
            ReDim TabTemp(L, C)


            For i = 0 To L
                For j = 0 To C
                    TabTemp(i, j) = Tab64SRFresults(i, j)
                Next
            Next

            Select Case e.Button
                Case System.Windows.Forms.MouseButtons.Left
                    ImprRjujitsu(Me, Tab64SRFAvanceText, frmRep, frmRep.Tab64SRFrepAvanceText)
            End Select
        End If
    End Sub

    Private Sub ButRéseau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButRéseau.Click
        ' The handler does nothing unless OuvertEnRéseau is True. Otherwise it reruns
        ' Form64SRF_Load after BoutNetW so the form is rebuilt from the updated data.
        If OuvertEnRéseau = False Then Exit Sub

        FrmTempPublic2.BoutNetW() 'c'est appelé de tout endroit et utile partout: donc elt communs aux 3 types
        Form64SRF_Load(sender, e)

    End Sub
    Private Sub Form64SRF_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Windows.Forms.Keys.Escape
                Me.Close()
            Case Windows.Forms.Keys.F9
                ' F9 toggles the loupe. If none exists or it was disposed, a new FormLoupe opens
                ' modally and is disposed once closed. Because of that, the next F9 always takes
                ' this branch again.
                If frmloupe Is Nothing OrElse frmloupe.IsDisposed Then
                    frmloupe = New FormLoupe
                    frmloupe.ShowDialog()
                    frmloupe.Dispose()
                Else
                    frmloupe.Close()
                    frmloupe.Dispose()
                End If
        End Select

        ' ModifierKeys must equal Keys.Alt exactly, so Alt pressed together with Ctrl or Shift
        ' matches neither case. Alt+F merges and then reloads the form; Alt+E only calls
        ' CopieVers.
        If Me.ModifierKeys = Keys.Alt Then
            Select Case e.KeyCode
                Case Keys.F  ' fusion avec un autre Cat
                    FusionAvecgPthFichCat()
                    Form64SRF_Load(sender, e)
                Case Keys.E
                    CopieVers()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The same loupe toggle as F9. ShowDialog blocks until the loupe closes, and the Dispose that
    ''' follows makes IsDisposed True for the next click.
    ''' </summary>
    Private Sub Pict_loupe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pict_loupe.Click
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
