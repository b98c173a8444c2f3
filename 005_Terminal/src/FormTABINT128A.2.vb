Partial Public Class FormTABINT128A
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox278 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonTABPRINCIPAL As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' The club code box for entrant i is text control i + 145.
    ''' </summary>
    Const PlusPourIDCol1 As Integer = 145

    Private Sub ButtonTABPRINCIPAL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonTABPRINCIPAL.Click
        Me.Hide()
    End Sub
    Public Sub FormTABINT128A_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim w As Integer
        Dim nc1, nc2 As Control
        Dim i As Integer

        FrmTempPublic = FormTABINT128

        AddHandler Timer1.Tick, AddressOf MyTimerEvent
        Timer1.Interval = 10000
        Timer1.Start()

        AfficheFinale = ""

        Me.Text = NomCat & " - " & Title

        ' This runs before the pairings loop, so for boxes 1 to 64 the pairing text from gTab
        ' replaces any saved panel value.
        AffichePanelEnregistrésTABINT128A()

        ' Index i matches RenvoieCtrlTEXT(i); element 0 is never filled.
        ReDim TabCtrls(0)
        ' Mémorise le nom des concurrents dans le tableau
        For i = 1 To 288

            ReDim Preserve TabCtrls(i)
            TabCtrls(i) = RenvoieCtrlTEXT(i, Me)

        Next

        Dim TabResexp As Integer
        ' Entrant i is read from gTab(137 + i), so slots 138 to 201. An entry "Name-ABCD" shows
        ' "Name" with club "ABC"; with no hyphen the text stays whole and the club box is left as
        ' it was.
        TabResexp = 137
        For i = 1 To 64

            nc1 = RenvoieCtrlTEXT(i, Me)
            nc1.Text = gTab(TabResexp + i)

            ' -----------------------------------------------------------------------
            Dim Result() As String

            Result = Split(nc1.Text, "-")

            If UBound(Result) > 0 Then
                RenvoieCtrlTEXT(i, Me).Text = Result(0)
                RenvoieCtrlTEXT(i + PlusPourIDCol1, Me).Text = Mid(Result(1), 1, 3)
            End If
            ' -----------------------------------------------------------------------

        Next i

        For i = 1 To 64 Step 2
            nc1 = RenvoieCtrlTEXT(i, Me)
            nc2 = RenvoieCtrlTEXT(i + 1, Me)
            If Trim(nc1.Text) = "" Then nc1.Text = "- - - - - - - - - - - - - - - - -"
            If Trim(nc2.Text) = "" Then nc2.Text = "- - - - - - - - - - - - - - - - -"
        Next i

        ' This runs after the placeholder fill, so an empty slot is stored as the dash string. The
        ' pair i, i + 1 goes in row i.
        For i = 1 To 64 Step 2
            TABINT128Rresults(i, 0) = RenvoieCtrlTEXT(i, Me).Text
            TABINT128Rresults(i, 1) = RenvoieCtrlTEXT(i + 1, Me).Text
        Next i

        w = TextBox288.Left + TextBox288.Width

        TextBox285.Text = Title
        TextBox287.Text = NomCat
        TextBox286.Text = CStr(AAAAMMJJHHMMSSVersDateSys(gTab(4)))
        TextBox288.Text = "Nb=" & Str(nConcurrents)

        ButtonTABPRINCIPAL.Text = TabLangCur(38)

        TextBox1.Focus()
        TextBox1.SelectionLength = 0


    End Sub

    ''' <summary>
    ''' Order matters: both routines write into gTab before SavegTabDnsFich writes gTab to the
    ''' category file.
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

    Private Sub AffichePanelEnregistrésTABINT128A()
        ' Déclaration des variables
        Dim i As Integer

        i = 0
        ' Entries are "ControlName$value"; entries without "$" are skipped. Only the text up to a
        ' second "$" is restored.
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


    Private Sub SauvePanelTABINT128A()
        ' pour sauvegarder en mémoire avant de quitter la fiche
        Dim InstanceControls As Control
        Dim ii As Integer
        Dim Result As String
        Dim PAvaleur As String

        ' It starts at -1 so the first tagged TextBox lands in gTab(315); slot order follows the
        ' Me.Controls order.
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
    ''' Each tick, while the form is shown, reloads gTab from the file, replacing unsaved panel
    ''' edits; hidden (FormTABINT128 loads it, then hides it), it stays hidden.
    ''' </summary>
    Private Sub MyTimerEvent(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        If Not Me.Visible Then Exit Sub
        MetFichDansgTab(gPthFichCat)
        AffichePanelEnregistrésTABINT128A()
        Me.Refresh()
        Me.Show()

    End Sub


End Class
