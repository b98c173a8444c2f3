' Shows a 16-entrant draw in 96 numbered text boxes and keeps it in step with gTab and its file.
' Load first fills every box from gTab, then refills the first sixteen from gTab(74..89) and
' copies each pair into the first eight rows of TABINT16Rresults. Recording a match writes its
' row, then saves results, boxes and file in turn; closing saves the boxes and file too.
Partial Public Class FormTABINT16
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saving on close keeps box edits made since the last recorded match.
    ''' </summary>
    Private Sub FormTABINT16_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        SauveMatchesTABINT16()
        SavegTabDnsFich()
    End Sub

    Private Sub FormTABINT16_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        Else
            ' Only Alt held alone reaches the inner cases; Alt with Ctrl or Shift is ignored.
            Select Case Control.ModifierKeys
                Case Keys.Alt
                    Select Case e.KeyCode
                        Case Keys.F
                            FusionAvecgPthFichCat()
                            ' Rerunning Load redraws the form from gTab so the merged data
                            ' appears.
                            FormTABINT16_Load(sender, e)
                        Case Keys.E
                            CopieVers()
                    End Select
            End Select
        End If
    End Sub

    Private Sub FormTABINT16_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim RectangleTexteExposant As Integer
        Dim DimAgrandissement As Integer
        Dim Ctrl1 As Control, Ctrl2 As Control
        Dim i As Integer
        Dim kl As Integer
        Dim kc As Integer

        With Me
            .Hide()
            ' Icon size is read before AjusteAffichage so it can be restored afterwards.
            DimAgrandissement = PictPrintIcon.Width
            kl = PictPrintIcon.Height
            AjusteAffichage(Me)

            ' Removing first keeps repeated loads from attaching MyTimerEvent more than once.
            RemoveHandler Timer1.Tick, AddressOf MyTimerEvent
            AddHandler Timer1.Tick, AddressOf MyTimerEvent

            Timer1.Interval = 10000
            Timer1.Start()

            AfficheFinale = ""
            Me.Text = NomCat & " - " & Title
            EffaceCTRLTEXTES(Me)
            AfficheMatchesEnregistrésTABINT16()
            ChargegTabresults(TABINT16Rresults)

            i = 0
            ReDim TabCtrls(0)
            For i = 1 To 96
                ' Index 0 stays unused so each slot number matches its box number.
                ReDim Preserve TabCtrls(i)
                TabCtrls(i) = RenvoieCtrlTEXT(i, Me)
            Next i

            kc = 73
            ' For example, i = 1 reads gTab(74); a value "Name-XYZ9" puts "Name" in box 1 and
            ' "XYZ" in box 1 + PlusPourIDCol1.
            For i = 1 To 16
                Ctrl1 = RenvoieCtrlTEXT(i, Me)
                Ctrl1.Text = gTab(kc + i)
                Dim T() As String = Split(Ctrl1.Text, "-")
                If UBound(T) > 0 Then
                    RenvoieCtrlTEXT(i, Me).Text = T(0)
                    RenvoieCtrlTEXT(i + PlusPourIDCol1, Me).Text = Mid(T(1), 1, 3)
                End If
            Next i

            For i = 1 To 16 Step +2
                Ctrl1 = RenvoieCtrlTEXT(i, Me)
                Ctrl2 = RenvoieCtrlTEXT(i + 1, Me)
                If Trim(Ctrl1.Text) = "" Then Ctrl1.Text = "- - - - - - - - - - - - - - - - -"
                If Trim(Ctrl2.Text) = "" Then Ctrl2.Text = "- - - - - - - - - - - - - - - - -"
            Next i
            ' Rows 0 to 7 (bouts 1 to 8) each take the two entrants of one first-round match.
            For i = 1 To 16 Step +2
                ' For example, i = 5 fills row 2 from boxes 5 and 6.
                TABINT16Rresults((i - 1) \ 2, 0) = RenvoieCtrlTEXT(i, Me).Text
                TABINT16Rresults((i - 1) \ 2, 1) = RenvoieCtrlTEXT(i + 1, Me).Text
            Next
            RectangleTexteExposant = TextBox96.Left + TextBox96.Width
            ' Icon and button are placed so their right edge meets TextBox96's right edge.
            kc = RectangleTexteExposant - DimAgrandissement
            PictPrintIcon.Width = DimAgrandissement
            PictPrintIcon.Height = kl
            ButRéseau.Width = DimAgrandissement
            ButRéseau.Height = kl
            PictPrintIcon.Left = kc
            ButRéseau.Left = kc
            TextBox93.Text = Title
            TextBox95.Text = NomCat
            TextBox94.Text = AAAAMMJJHHMMSSVersDateSys(gTab(4))
            TextBox96.Text = "Nb=" & Str(nConcurrents)
            .Show()
            TextBox1.Focus()
            TextBox1.SelectionLength = 0
        End With

    End Sub

    ''' <summary>
    ''' NoMatch is 1-based; match 3 fills row 2, with column 3 holding "winner points / loser
    ''' points".
    ''' </summary>
    Private Sub RangeDonDansTABINT16Rresults(ByVal NoMatch As Integer)
        TABINT16Rresults(NoMatch - 1, 0) = NomduRouge
        TABINT16Rresults(NoMatch - 1, 1) = NomDuBlanc
        TABINT16Rresults(NoMatch - 1, 2) = NomDuVainqueur
        TABINT16Rresults(NoMatch - 1, 3) = PointsDuVainqueur & " / " & PointsDuPerdant
        SauveResultsDsgTab(TABINT16Rresults)
        SauveMatchesTABINT16()
        SavegTabDnsFich()
    End Sub

#Region "Fichiers"

    Private Sub AfficheMatchesEnregistrésTABINT16()
        Dim I As Integer = 0
        Dim k As Integer = 265
        For I = 1 To 96
            RenvoieCtrlTEXT(I, Me).Text = gTab(k + I)
        Next
    End Sub

#End Region

End Class
