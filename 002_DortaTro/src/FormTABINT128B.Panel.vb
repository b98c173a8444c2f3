' Load, panel restore and save, results row, double-click and the way back of FormTABINT128B,
' one copy for DortaTro and Terminal (Terminal links this piece; its follow-the-file timer stays
' in Terminal's own FormTABINT128B.2.vb).
Partial Public Class FormTABINT128B

    ''' <summary>
    ''' A first-column name box N (1 to 64) keeps its ID in box N + 145 (146 to 209).
    ''' </summary>
    Private Const PlusPourIDCol1 = 145

    ''' <summary>
    ''' Hides rather than closes, which keeps this instance and its texts. Escape in KeyUp routes
    ''' here.
    ''' </summary>
    Private Sub ButtonTABPRINCIPAL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTABPRINCIPAL.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Load follows the same order as on FormTABINT128A, with this half's ranges: the first column
    ''' comes from gTab(202) to gTab(265), the panel from gTab(572) to gTab(828), and the results go
    ''' to rows 32 to 63.
    ''' </summary>
    Public Sub FormTABINT128B_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FrmTempPublic = FormTABINT128
        AfficheFinale = ""
        ButtonTABPRINCIPAL.text = TabLangCur(38)
        Text = "" & NomCat & " - " & Moduletestparam.Title

        ' The panel is restored before the loop below rewrites boxes 1 to 64 from gTab, so those
        ' boxes do not keep a restored text.
        AffichePanelEnregistrésTABINT128B()

        ' TabCtrls is rebuilt with this sheet's 288 boxes: element i is box i and element 0 stays
        ' empty.
        ReDim TabCtrls(0)
        Dim nbre As Integer = 0
        For nbre = 1 To 288
            ReDim Preserve TabCtrls(nbre)
            TabCtrls(nbre) = RenvoieCtrlTEXT(nbre, Me)
        Next nbre

        '========== ON AFFICHE LES ALLUREs POUR LES TROIS PREMIERES COLONNES
        Dim cnt As Integer
        Dim cTC1, cTC2 As Control
        Dim Sp() As String
        ' With offset 201, box 1 reads gTab(202) and box 64 reads gTab(265), the 64 slots right
        ' after those FormTABINT128A reads (138 to 201).
        Dim ColTABINT As Integer = 201
        For nbre = 1 To (16 * 4)
            cTC1 = RenvoieCtrlTEXT(nbre, Me)
            cTC1.Text = gTab(ColTABINT + nbre)
            ' The part before the first dash goes back to the name box, and the first three
            ' characters of the next part go to the ID box nbre + 145. An entry with no dash keeps
            ' its whole text and leaves the ID box untouched.
            Sp = Split(cTC1.Text, "-")
            If UBound(Sp) > 0 Then
                RenvoieCtrlTEXT(nbre, Me).Text = Sp(0)
                RenvoieCtrlTEXT(nbre + PlusPourIDCol1, Me).Text = Mid(Sp(1), 1, 3)
            End If
        Next nbre
        '========== FIN AFFICHAGE ALLUREs

        '========== ON REMPLIT LES CASES VIDES PAR DES TIRETS SINON LE AddHandler TextBox1_DoubleClick
        '========== NE FONCTIONNE PAS =============
        For nbre = 1 To 64 Step 2
            cTC1 = RenvoieCtrlTEXT(nbre, Me)
            cTC2 = RenvoieCtrlTEXT(nbre + 1, Me)
            If Trim(cTC1.Text) = "" Then
                cTC1.Text = "- - - - - - - - - - - - - - - - -"
            End If
            If Trim(cTC2.Text) = "" Then
                cTC2.Text = "- - - - - - - - - - - - - - - - -"
            End If
        Next nbre

        For nbre = 1 To 64 Step 2
            ' Pairs are bouts 33 to 64 and go to their rows 32 to 63, one pair per row. Slot 1
            ' goes to column 0 and slot 2 to column 1.
            TABINT128Rresults(32 + (nbre - 1) \ 2, 0) = RenvoieCtrlTEXT(nbre, Me).Text
            TABINT128Rresults(32 + (nbre - 1) \ 2, 1) = RenvoieCtrlTEXT(nbre + 1, Me).Text
        Next nbre

        cnt = TextBox288.Left + TextBox288.Width

        TextBox285.Text = Title
        TextBox287.Text = NomCat

        TextBox286.Text = AAAAMMJJHHMMSSVersDateSys(gTab(4))
        TextBox288.Text = "Nb=" & Str(nConcurrents)
        ' =================================================================

        TextBox1.Focus()
        TextBox1.SelectionLength = 0

    End Sub
    ' =========================================================
    Private Sub TextBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) _
                                    Handles TextBox126.DoubleClick, TextBox125.DoubleClick, TextBox124.DoubleClick, TextBox123.DoubleClick, TextBox122.DoubleClick, TextBox121.DoubleClick, TextBox120.DoubleClick, TextBox119.DoubleClick, TextBox118.DoubleClick, TextBox117.DoubleClick, TextBox116.DoubleClick, TextBox115.DoubleClick, TextBox114.DoubleClick, TextBox113.DoubleClick, TextBox112.DoubleClick, TextBox111.DoubleClick, TextBox110.DoubleClick, TextBox109.DoubleClick, TextBox108.DoubleClick, TextBox107.DoubleClick, TextBox106.DoubleClick, TextBox105.DoubleClick, TextBox104.DoubleClick, TextBox103.DoubleClick, TextBox102.DoubleClick, TextBox101.DoubleClick, TextBox100.DoubleClick, TextBox99.DoubleClick, TextBox98.DoubleClick, TextBox97.DoubleClick, TextBox96.DoubleClick, TextBox95.DoubleClick, TextBox94.DoubleClick, TextBox93.DoubleClick, TextBox92.DoubleClick, TextBox91.DoubleClick, TextBox90.DoubleClick, TextBox89.DoubleClick, TextBox88.DoubleClick, TextBox87.DoubleClick, TextBox86.DoubleClick, TextBox85.DoubleClick, TextBox84.DoubleClick, TextBox83.DoubleClick, TextBox82.DoubleClick, TextBox81.DoubleClick, TextBox80.DoubleClick, TextBox79.DoubleClick, TextBox78.DoubleClick, TextBox77.DoubleClick, TextBox76.DoubleClick, TextBox75.DoubleClick, TextBox74.DoubleClick, TextBox73.DoubleClick, TextBox72.DoubleClick, TextBox71.DoubleClick, TextBox70.DoubleClick, TextBox69.DoubleClick, TextBox68.DoubleClick, TextBox67.DoubleClick, TextBox66.DoubleClick, TextBox65.DoubleClick, TextBox64.DoubleClick, TextBox63.DoubleClick, TextBox62.DoubleClick, TextBox61.DoubleClick, TextBox60.DoubleClick, TextBox59.DoubleClick, TextBox58.DoubleClick, TextBox57.DoubleClick, TextBox56.DoubleClick, TextBox55.DoubleClick, TextBox54.DoubleClick, TextBox53.DoubleClick, TextBox52.DoubleClick, TextBox51.DoubleClick, TextBox50.DoubleClick, TextBox49.DoubleClick, TextBox48.DoubleClick, TextBox47.DoubleClick, TextBox46.DoubleClick, TextBox45.DoubleClick, TextBox44.DoubleClick, TextBox43.DoubleClick, TextBox42.DoubleClick, TextBox41.DoubleClick, TextBox40.DoubleClick, TextBox39.DoubleClick, TextBox38.DoubleClick, TextBox37.DoubleClick, TextBox36.DoubleClick, TextBox35.DoubleClick, TextBox34.DoubleClick, TextBox33.DoubleClick, TextBox32.DoubleClick, TextBox31.DoubleClick, TextBox30.DoubleClick, TextBox29.DoubleClick, TextBox28.DoubleClick, TextBox27.DoubleClick, TextBox26.DoubleClick, TextBox25.DoubleClick, TextBox24.DoubleClick, TextBox23.DoubleClick, TextBox22.DoubleClick, TextBox21.DoubleClick, TextBox20.DoubleClick, TextBox19.DoubleClick, TextBox18.DoubleClick, TextBox17.DoubleClick, TextBox16.DoubleClick, TextBox15.DoubleClick, TextBox14.DoubleClick, TextBox13.DoubleClick, TextBox12.DoubleClick, TextBox11.DoubleClick, TextBox10.DoubleClick, TextBox9.DoubleClick, TextBox8.DoubleClick, _
                                    TextBox7.DoubleClick, TextBox6.DoubleClick, TextBox5.DoubleClick, TextBox4.DoubleClick, TextBox3.DoubleClick, TextBox2.DoubleClick, TextBox1.DoubleClick
        Dim j As Integer = 0
        ' The number in the clicked box's name is looked up in every row of TbDestDuDblClic, and a
        ' match copies the clicked text into the box in column 1. A box whose number has no row
        ' copies nothing.
        For j = 0 To UBound(TbDestDuDblClic, 1)
            If TbDestDuDblClic(j, 0) = SeulsLeschiffres(sender.name) Then
                RenvoieCtrlTEXT(TbDestDuDblClic(j, 1), Me).Text = sender.Text
            End If
        Next j

    End Sub

    ' =========================================================
    Private Sub RangeDonDansTABINT128Rresults(ByVal NoMatch As Integer)

        ' Row NoMatch - 1 gets the red name, white name, winner and the "winner / loser" points.
        ' SavegTabDnsFich runs last, after SauvePanelTABINT128B has written the panel texts into
        ' gTab, so the file write includes them.
        TABINT128Rresults(NoMatch - 1, 0) = NomduRouge
        TABINT128Rresults(NoMatch - 1, 1) = NomDuBlanc
        TABINT128Rresults(NoMatch - 1, 2) = NomDuVainqueur
        TABINT128Rresults(NoMatch - 1, 3) = PointsDuVainqueur & " / " & PointsDuPerdant
        SauveResultsTABINT128DsgTab()
        SauvePanelTABINT128B()
        SavegTabDnsFich()

    End Sub
    ''' <summary>
    ''' Reads gTab(572) to gTab(828) as "ControlName$Text" and sets the named control. Entries
    ''' without a "$" are skipped, and a text that holds a "$" comes back only up to that "$".
    ''' </summary>
    Private Sub AffichePanelEnregistrésTABINT128B()

        Dim nbre As Integer = 0
        Dim CtArg() As String
        For nbre = 572 To 828
            CtArg = Split(gTab(nbre), "$")
            If UBound(CtArg) > 0 Then
                Me.Controls(Trim(CtArg(0))).Text = CtArg(1)
            End If
        Next


    End Sub
    ''' <summary>
    ''' Saves each TextBox with a non-empty Tag, in Me.Controls order, as "Name$Text" from gTab(572)
    ''' on. The counter starts at -1 so the first one lands at 572. Only slots up to 828, 257 in
    ''' all, are read back.
    ''' </summary>
    Friend Sub SauvePanelTABINT128B()
        Dim TotalEnreg As Integer = -1
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is TextBox And Len(ctrl.Tag) > 0 Then
                TotalEnreg = TotalEnreg + 1    ' Increment the counter.
                Dim n As String = ctrl.Name
                Dim x As String = ctrl.Text
                gTab(572 + TotalEnreg) = n & "$" & x
            End If
        Next

    End Sub

    ''' <summary>
    ''' Esc goes back to FormTABINT128, as ButtonTABPRINCIPAL does; F9 opens the magnifier, as on
    ''' FormTABINT128.
    ''' </summary>
    Private Sub FormTABINT128B_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' F9 toggles the magnifier. When none is live, a new one is shown modally and disposed
        ' once it closes; otherwise the open one is closed and disposed.
        Select Case e.KeyCode
            Case Keys.Escape
                ButtonTABPRINCIPAL_Click(sender, e)
            Case Keys.F9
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

    ''' <summary>
    ''' Mono rend désactivée une form déjà montrée (Show) puis cachée quand elle revient par
    ''' ShowDialog (FormTABINT128 la charge ainsi) : elle s'active à chaque affichage.
    ''' </summary>
    Private Sub FormTABINT128B_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then Me.Enabled = True
    End Sub

End Class
