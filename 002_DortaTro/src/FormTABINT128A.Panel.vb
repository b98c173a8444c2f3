' Load, panel restore and save, results row, double-click and the way back of FormTABINT128A,
' one copy for DortaTro and Terminal (Terminal links this piece; its follow-the-file timer stays
' in Terminal's own FormTABINT128A.2.vb).
Partial Public Class FormTABINT128A

    ''' <summary>
    ''' Gives the destination box for a double-click, one row per source box. Column 0 is the box
    ''' number taken from the clicked box's name, and column 1 is the next-column box it feeds. Each
    ''' pair of neighbours shares one target, box 65 + (N - 1) \ 2: boxes 1 and 2 feed 65, 37 and 38
    ''' feed 83, and 123 and 124 feed 126. Boxes 125 and 126 have no row.
    ''' </summary>
    Private TbDestDuDblClic(,) As Integer = {
                                        {1, 65},
                                        {2, 65},
                                        {3, 66},
                                        {4, 66},
                                        {5, 67},
                                        {6, 67},
                                        {7, 68},
                                        {8, 68},
                                        {9, 69},
                                        {10, 69},
                                        {11, 70},
                                        {12, 70},
                                        {13, 71},
                                        {14, 71},
                                        {15, 72},
                                        {16, 72},
                                        {17, 73},
                                        {18, 73},
                                        {19, 74},
                                        {20, 74},
                                        {21, 75},
                                        {22, 75},
                                        {23, 76},
                                        {24, 76},
                                        {25, 77},
                                        {26, 77},
                                        {27, 78},
                                        {28, 78},
                                        {29, 79},
                                        {30, 79},
                                        {31, 80},
                                        {32, 80},
                                        {33, 81},
                                        {34, 81},
                                        {35, 82},
                                        {36, 82},
                                        {37, 83},
                                        {38, 83},
                                        {39, 84},
                                        {40, 84},
                                        {41, 85},
                                        {42, 85},
                                        {43, 86},
                                        {44, 86},
                                        {45, 87},
                                        {46, 87},
                                        {47, 88},
                                        {48, 88},
                                        {49, 89},
                                        {50, 89},
                                        {51, 90},
                                        {52, 90},
                                        {53, 91},
                                        {54, 91},
                                        {55, 92},
                                        {56, 92},
                                        {57, 93},
                                        {58, 93},
                                        {59, 94},
                                        {60, 94},
                                        {61, 95},
                                        {62, 95},
                                        {63, 96},
                                        {64, 96},
                                        {65, 97},
                                        {66, 97},
                                        {67, 98},
                                        {68, 98},
                                        {69, 99},
                                        {70, 99},
                                        {71, 100},
                                        {72, 100},
                                        {73, 101},
                                        {74, 101},
                                        {75, 102},
                                        {76, 102},
                                        {77, 103},
                                        {78, 103},
                                        {79, 104},
                                        {80, 104},
                                        {81, 105},
                                        {82, 105},
                                        {83, 106},
                                        {84, 106},
                                        {85, 107},
                                        {86, 107},
                                        {87, 108},
                                        {88, 108},
                                        {89, 109},
                                        {90, 109},
                                        {91, 110},
                                        {92, 110},
                                        {93, 111},
                                        {94, 111},
                                        {95, 112},
                                        {96, 112},
                                        {97, 113},
                                        {98, 113},
                                        {99, 114},
                                        {100, 114},
                                        {101, 115},
                                        {102, 115},
                                        {103, 116},
                                        {104, 116},
                                        {105, 117},
                                        {106, 117},
                                        {107, 118},
                                        {108, 118},
                                        {109, 119},
                                        {110, 119},
                                        {111, 120},
                                        {112, 120},
                                        {113, 121},
                                        {114, 121},
                                        {115, 122},
                                        {116, 122},
                                        {117, 123},
                                        {118, 123},
                                        {119, 124},
                                        {120, 124},
                                        {121, 125},
                                        {122, 125},
                                        {123, 126},
                                        {124, 126}
                                       }

    ''' <summary>
    ''' A first-column name box N (1 to 64) keeps the first three characters of its ID in box N +
    ''' 145, that is 146 to 209. The split in Load relies on this offset.
    ''' </summary>
    Const PlusPourIDCol1 As Integer = 145

    ''' <summary>
    ''' Hide keeps this sheet instance and its texts alive, so Load does not run again the next time
    ''' it is shown. The Escape key in KeyUp comes through here too.
    ''' </summary>
    Private Sub ButtonTABPRINCIPAL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonTABPRINCIPAL.Click
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Load runs in this order: point FrmTempPublic, restore the panel, rebuild TabCtrls, fill
    ''' column one from gTab, pad the empty boxes, copy the 32 first-round pairs into results rows 0
    ''' to 31, then fill the header.
    ''' </summary>
    Public Sub FormTABINT128A_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim w As Integer
        Dim nc1, nc2 As Control
        Dim i As Integer

        ' Points the shared FrmTempPublic at FormTABINT128 rather than at this sheet.
        FrmTempPublic = FormTABINT128

        AfficheFinale = ""

        Me.Text = NomCat & " - " & Title

        ' The saved panel is restored first. The loop below then rewrites boxes 1 to 64 from
        ' gTab(138) to gTab(201) unconditionally, so those boxes do not keep a restored text. An
        ' ID box keeps its restored text when the name entry has no dash.
        AffichePanelEnregistrésTABINT128A()

        ' TabCtrls is rebuilt 1-based: element 0 stays empty and element i is text box i of this
        ' sheet, 288 in all, so TabCtrls(i) and box i match by number.
        ReDim TabCtrls(0)
        ' Mémorise le nom des concurrents dans le tableau
        For i = 1 To 288

            ReDim Preserve TabCtrls(i)
            TabCtrls(i) = RenvoieCtrlTEXT(i, Me)

        Next

        Dim TabResexp As Integer
        ' With offset 137, box 1 reads gTab(138) and box 64 reads gTab(201).
        TabResexp = 137
        For i = 1 To 64

            nc1 = RenvoieCtrlTEXT(i, Me)
            nc1.Text = gTab(TabResexp + i)

            ' -----------------------------------------------------------------------
            Dim Result() As String

            ' An entry splits at its dashes. For "DUPONT-123456", box i gets "DUPONT" and box i +
            ' 145 gets "123". With more dashes, only the part between the first and second dash
            ' goes to the ID. An entry with no dash stays whole in box i and leaves the ID box as
            ' it was.
            Result = Split(nc1.Text, "-")

            If UBound(Result) > 0 Then
                RenvoieCtrlTEXT(i, Me).Text = Result(0)
                RenvoieCtrlTEXT(i + PlusPourIDCol1, Me).Text = Mid(Result(1), 1, 3)
            End If
            ' -----------------------------------------------------------------------

        Next i

        ' Pairs i and i + 1 are checked together. A box that is empty or holds only spaces gets
        ' the dash string, so the results rows written next and any double-click copy carry that
        ' string instead of an empty text.
        For i = 1 To 64 Step 2
            nc1 = RenvoieCtrlTEXT(i, Me)
            nc2 = RenvoieCtrlTEXT(i + 1, Me)
            If Trim(nc1.Text) = "" Then nc1.Text = "- - - - - - - - - - - - - - - - -"
            If Trim(nc2.Text) = "" Then nc2.Text = "- - - - - - - - - - - - - - - - -"
        Next i

        ' This runs after the placeholder fill, so an empty slot is stored as the dash string. The
        ' pair i, i + 1 is bout (i + 1) / 2 and goes in its row (i - 1) / 2.
        For i = 1 To 64 Step 2
            TABINT128Rresults((i - 1) \ 2, 0) = RenvoieCtrlTEXT(i, Me).Text
            TABINT128Rresults((i - 1) \ 2, 1) = RenvoieCtrlTEXT(i + 1, Me).Text
        Next i

        w = TextBox288.Left + TextBox288.Width

        ' These are the header boxes: title, category, the date converted from the stamp in
        ' gTab(4), and the entrant count. Str puts a leading space before a positive number, so 12
        ' shows as "Nb= 12".
        TextBox285.Text = Title
        TextBox287.Text = NomCat
        TextBox286.Text = CStr(AAAAMMJJHHMMSSVersDateSys(gTab(4)))
        TextBox288.Text = "Nb=" & Str(nConcurrents)

        ButtonTABPRINCIPAL.Text = TabLangCur(38)

        ' Focus goes to the first name box with nothing selected.
        TextBox1.Focus()
        TextBox1.SelectionLength = 0


    End Sub

    ''' <summary>
    ''' Stores bout NoMatch in row NoMatch - 1, so bout 121 goes in row 120. The columns are red
    ''' name, white name, winner, and the score as winner points, " / ", loser points, for example
    ''' "10 / 0". SavegTabDnsFich runs last, after SauvePanelTABINT128A has written the panel texts
    ''' into gTab, so the file write includes them.
    ''' </summary>
    Private Sub RangeDonDansTABINT128Rresults(ByVal NoMatch As Integer)

        TABINT128Rresults(NoMatch - 1, 0) = NomduRouge
        TABINT128Rresults(NoMatch - 1, 1) = NomDuBlanc
        TABINT128Rresults(NoMatch - 1, 2) = NomDuVainqueur
        TABINT128Rresults(NoMatch - 1, 3) = PointsDuVainqueur & " / " & PointsDuPerdant
        ' sauve le panel puis gtab dans fich en cours et fich cat
        SauveResultsTABINT128DsgTab()
        ' met à jour le texte dans gTab Sauvegarde fichier en cours
        SauvePanelTABINT128A()
        ' met à jour fich cat
        SavegTabDnsFich()

    End Sub

    ''' <summary>
    ''' Reads gTab(315) to gTab(571), each entry as "ControlName$Text", and finds each control by
    ''' its trimmed name, so restoring does not depend on the order of saving. Entries without a "$"
    ''' are skipped. For a text that itself holds a "$", only the part before that "$" comes back.
    ''' </summary>
    Private Sub AffichePanelEnregistrésTABINT128A()
        ' Déclaration des variables
        Dim i As Integer

        i = 0
        For i = 315 To 571
            Dim Result() As String
            Dim ctrlAfficheTexte As Control

            Result = Split(gTab(i), "$")

            If UBound(Result) > 0 Then
                ctrlAfficheTexte = Me.Controls(Trim(Result(0)))
                ctrlAfficheTexte.Text = Result(1)
            End If

        Next i

    End Sub


    ''' <summary>
    ''' Writes each TextBox whose Tag is not empty, in Me.Controls order, as "Name$Text" into
    ''' consecutive gTab slots from 315 on; untagged boxes and other controls are not saved.
    ''' AffichePanelEnregistrésTABINT128A reads back only up to gTab(571), so at most 257 tagged
    ''' boxes come back.
    ''' </summary>
    Friend Sub SauvePanelTABINT128A()
        ' pour sauvegarder en mémoire avant de quitter la fiche
        Dim InstanceControls As Control
        Dim ii As Integer
        Dim Result As String
        Dim PAvaleur As String

        ' Starting at -1 puts the first tagged box in gTab(315).
        ii = -1
        For Each InstanceControls In Me.Controls
            If TypeOf InstanceControls Is TextBox And Len(InstanceControls.Tag) > 0 Then
                ii = ii + 1
                Result = InstanceControls.Name
                PAvaleur = InstanceControls.Text
                gTab(315 + ii) = Result & "$" & PAvaleur
            End If
        Next

    End Sub

    ''' <summary>
    ''' A double-click copies the name into the box of the next round that TbDestDuDblClic gives, as
    ''' FormTABINT128.TextBox9_DoubleClick does.
    ''' </summary>
    Private Sub TextBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.DoubleClick, TextBox2.DoubleClick, TextBox3.DoubleClick, TextBox4.DoubleClick, TextBox5.DoubleClick, TextBox6.DoubleClick, TextBox7.DoubleClick, TextBox8.DoubleClick, TextBox9.DoubleClick, TextBox10.DoubleClick, TextBox11.DoubleClick, TextBox12.DoubleClick, TextBox13.DoubleClick, TextBox14.DoubleClick, TextBox15.DoubleClick, TextBox16.DoubleClick, TextBox17.DoubleClick, TextBox18.DoubleClick, TextBox19.DoubleClick, TextBox20.DoubleClick, TextBox21.DoubleClick, TextBox22.DoubleClick, TextBox23.DoubleClick, TextBox24.DoubleClick, TextBox25.DoubleClick, TextBox26.DoubleClick, TextBox27.DoubleClick, TextBox28.DoubleClick, TextBox29.DoubleClick, TextBox30.DoubleClick, TextBox31.DoubleClick, TextBox32.DoubleClick, TextBox33.DoubleClick, TextBox34.DoubleClick, TextBox35.DoubleClick, TextBox36.DoubleClick, TextBox37.DoubleClick, TextBox38.DoubleClick, TextBox39.DoubleClick, TextBox40.DoubleClick, TextBox41.DoubleClick, TextBox42.DoubleClick, TextBox43.DoubleClick, TextBox44.DoubleClick, TextBox45.DoubleClick, TextBox46.DoubleClick, TextBox47.DoubleClick, TextBox48.DoubleClick, TextBox49.DoubleClick, TextBox50.DoubleClick, TextBox51.DoubleClick, TextBox52.DoubleClick, TextBox53.DoubleClick, TextBox54.DoubleClick, TextBox55.DoubleClick, TextBox56.DoubleClick, TextBox57.DoubleClick, TextBox58.DoubleClick, TextBox59.DoubleClick, TextBox60.DoubleClick, TextBox61.DoubleClick, TextBox62.DoubleClick, TextBox63.DoubleClick, TextBox64.DoubleClick, TextBox65.DoubleClick, TextBox66.DoubleClick, TextBox67.DoubleClick, TextBox68.DoubleClick, TextBox69.DoubleClick, TextBox70.DoubleClick, TextBox71.DoubleClick, TextBox72.DoubleClick, TextBox73.DoubleClick, TextBox74.DoubleClick, TextBox75.DoubleClick, TextBox76.DoubleClick, TextBox77.DoubleClick, TextBox78.DoubleClick, TextBox79.DoubleClick, TextBox80.DoubleClick, TextBox81.DoubleClick, TextBox82.DoubleClick, TextBox83.DoubleClick, TextBox84.DoubleClick, TextBox85.DoubleClick, TextBox86.DoubleClick, TextBox87.DoubleClick, TextBox88.DoubleClick, TextBox89.DoubleClick, TextBox90.DoubleClick, TextBox91.DoubleClick, TextBox92.DoubleClick, TextBox93.DoubleClick, TextBox94.DoubleClick, TextBox95.DoubleClick, TextBox96.DoubleClick, TextBox97.DoubleClick, TextBox98.DoubleClick, TextBox99.DoubleClick, TextBox100.DoubleClick, TextBox101.DoubleClick, TextBox102.DoubleClick, TextBox103.DoubleClick, TextBox104.DoubleClick, TextBox105.DoubleClick, TextBox106.DoubleClick, TextBox107.DoubleClick, TextBox108.DoubleClick, TextBox109.DoubleClick, TextBox110.DoubleClick, TextBox111.DoubleClick, TextBox112.DoubleClick, TextBox113.DoubleClick, TextBox114.DoubleClick, TextBox115.DoubleClick, TextBox116.DoubleClick, TextBox117.DoubleClick, TextBox118.DoubleClick, TextBox119.DoubleClick, TextBox120.DoubleClick, TextBox121.DoubleClick, TextBox122.DoubleClick, TextBox123.DoubleClick, TextBox124.DoubleClick
        Dim j As Integer
        ' Every row is scanned for the number in the clicked box's name. A double-click on
        ' TextBox37 matches row {37, 83} and copies its text, placeholder dashes included, into
        ' box 83.
        For j = 0 To UBound(TbDestDuDblClic, 1)
            If TbDestDuDblClic(j, 0) = SeulsLeschiffres(sender.name) Then RenvoieCtrlTEXT(TbDestDuDblClic(j, 1), Me).Text = sender.Text
        Next j
    End Sub

    ''' <summary>
    ''' Esc goes back to FormTABINT128, as ButtonTABPRINCIPAL does; F9 opens the magnifier, as on
    ''' FormTABINT128.
    ''' </summary>
    Private Sub FormTABINT128A_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' F9 toggles the magnifier. With none open, or the last one disposed, a new one is shown
        ' modally and disposed when it closes; otherwise the open one is closed and disposed.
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
    Private Sub FormTABINT128A_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then Me.Enabled = True
    End Sub

End Class
