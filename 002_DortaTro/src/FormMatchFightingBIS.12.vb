' Keeps a running match log in chTicketTestRetB and handles several result and label actions on
' the fight form. EnrichitTicketFight adds one entry per scoring, penalty or immobilisation
' control, made of the elapsed-time text followed by a one-letter code. RéduitTicketFight undoes
' that entry through EnlèveLetre_L_etTempsDanschTicketTestRetB, so both methods must use the same
' letter for each control name. The other routines stop the main timer, open or close the result
' window, copy the scoreboard into tabPts, and react to clicks on the category, final and winner
' labels.
Partial Public Class FormMatchFightingBIS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses a letter from the name of the clicked control and appends the current elapsed time
    ''' plus that letter to chTicketTestRetB; a control name not listed adds nothing.
    ''' </summary>
    Private Sub EnrichitTicketFight(ByVal ctrlab As Control)
        Dim temp2 As String
        Dim temps1 As String

        ' The time is read once, so when one case writes two entries, both carry the same time.
        temp2 = str_MSS_TempsEcoulé()
        temps1 = ctrlab.Name

        Select Case temps1

            Case "LabIpponREDPart1"
                chTicketTestRetB = chTicketTestRetB & temp2 & "A"

            Case "LabIpponREDPart2"
                chTicketTestRetB = chTicketTestRetB & temp2 & "B"

            ' ctlImmobRIP writes two entries, J then K; with a time text of "105" this appends
            ' "105J105K", while LabIppon2PTSREDPart3 appends only "105K".
            Case "LabIppon2PTSREDPart3", "ctlImmobRIP"
                If ctrlab.Name = "ctlImmobRIP" Then chTicketTestRetB = chTicketTestRetB & temp2 & "J"
                chTicketTestRetB = chTicketTestRetB & temp2 & "K"

            Case "LabIppon3PTSREDPart3"
                chTicketTestRetB = chTicketTestRetB & temp2 & "L"

            Case "LabMaskWARED", "ctlImmobRWA"
                chTicketTestRetB = chTicketTestRetB & temp2 & "W"

            Case "LabShidoREDPart1", "LabShidoREDPart2", "LabShidoREDPart3"
                chTicketTestRetB = chTicketTestRetB & temp2 & "S"

            Case "LabChuiREDPart1", "LabChuiREDPart2", "LabChuiREDPart3"
                chTicketTestRetB = chTicketTestRetB & temp2 & "C"

            Case "LabHansokuREDdirect"
                chTicketTestRetB = chTicketTestRetB & temp2 & "X"

            Case "LabHansokuRED"
                chTicketTestRetB = chTicketTestRetB & temp2 & "H"

            Case "LabBlessureRED"
                chTicketTestRetB = chTicketTestRetB & temp2 & "M"

            Case "LabForfaitRED"
                chTicketTestRetB = chTicketTestRetB & temp2 & "F"

            Case "ctlImmobRIP"
                chTicketTestRetB = chTicketTestRetB & temp2 & "J"

            Case "ctlImmobRStart"
                chTicketTestRetB = chTicketTestRetB & temp2 & "I"

            Case "ctlImmobRFin"
                chTicketTestRetB = chTicketTestRetB & temp2 & "J"

            ' Blue controls use the lowercase form of the matching red letter, so the letter alone
            ' tells which side the entry belongs to.
            Case "LabIpponBLUEPart1"

                chTicketTestRetB = chTicketTestRetB & temp2 & "a"

            Case "LabIpponBLUEPart2"

                chTicketTestRetB = chTicketTestRetB & temp2 & "b"

            Case "LabIppon2PTSBLUEPart3", "ctlImmobBIP"
                If ctrlab.Name = "ctlImmobBIP" Then chTicketTestRetB = chTicketTestRetB & temp2 & "j"
                chTicketTestRetB = chTicketTestRetB & temp2 & "k"

            Case "LabIppon3PTSBLUEPart3"
                chTicketTestRetB = chTicketTestRetB & temp2 & "l"

            Case "LabMaskWABLUE", "ctlImmobBWA"
                chTicketTestRetB = chTicketTestRetB & temp2 & "w"

            Case "LabShidoBLUEPart1", "LabShidoBLUEPart2", "LabShidoBLUEPart3"
                chTicketTestRetB = chTicketTestRetB & temp2 & "s"

            Case "LabChuiBLUEPart1", "LabChuiBLUEPart2", "LabChuiBLUEPart3"
                chTicketTestRetB = chTicketTestRetB & temp2 & "c"

            Case "LabHansokuBLUEdirect"
                chTicketTestRetB = chTicketTestRetB & temp2 & "x"

            Case "LabHansokuBLUE"
                chTicketTestRetB = chTicketTestRetB & temp2 & "h"

            Case "LabBlessureBLUE"
                chTicketTestRetB = chTicketTestRetB & temp2 & "m"

            Case "LabForfaitBLUE"
                chTicketTestRetB = chTicketTestRetB & temp2 & "f"

            Case "ctlImmobBIP"
                chTicketTestRetB = chTicketTestRetB & temp2 & "j"

            Case "ctlImmobBStart"
                chTicketTestRetB = chTicketTestRetB & temp2 & "i"

            Case "ctlImmobBFin"
                chTicketTestRetB = chTicketTestRetB & temp2 & "j"

        End Select

    End Sub

    ''' <summary>
    ''' Removes the log entry that EnrichitTicketFight would have added for the same control, using
    ''' the same name-to-letter table; each call removes at most one entry per letter.
    ''' </summary>
    Private Sub RéduitTicketFight(ByVal ctrlab As Control)
        Dim temp As String 'quel bouton 
        Dim temp2 As String 'temps écoulé
        Dim temps1 As String
        temp2 = str_MSS_TempsEcoulé()
        temps1 = ctrlab.Name
        Select Case temps1

            Case "LabIpponREDPart1"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("A")

            Case "LabIpponREDPart2"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("B")

            ' For ctlImmobRIP the J entry is removed first, then K; from "105J105K" this gives
            ' "105K" and then an empty string.
            Case "LabIppon2PTSREDPart3", "ctlImmobRIP"
                If ctrlab.Name = "ctlImmobRIP" Then EnlèveLetre_L_etTempsDanschTicketTestRetB("J")
                EnlèveLetre_L_etTempsDanschTicketTestRetB("K")

            Case "LabIppon3PTSREDPart3"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("L")

            Case "LabMaskWARED", "ctlImmobRWA"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("W")

            Case "LabShidoREDPart1", "LabShidoREDPart2", "LabShidoREDPart3"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("S")

            Case "LabChuiREDPart1", "LabChuiREDPart2", "LabChuiREDPart3"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("C")

            Case "LabHansokuREDdirect"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("X")

            Case "LabHansokuRED"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("H")

            Case "LabBlessureRED"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("M")

            Case "LabForfaitRED"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("F")

            Case "ctlImmobRIP"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("J")

            Case "ctlImmobRStart"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("I")

            Case "ctlImmobRFin"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("J")

            Case "LabIpponBLUEPart1"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("a")


            Case "LabIpponBLUEPart2"

                EnlèveLetre_L_etTempsDanschTicketTestRetB("b")

            Case "LabIppon2PTSBLUEPart3", "ctlImmobBIP"
                If ctrlab.Name = "ctlImmobBIP" Then EnlèveLetre_L_etTempsDanschTicketTestRetB("j")
                EnlèveLetre_L_etTempsDanschTicketTestRetB("k")

            Case "LabIppon3PTSBLUEPart3"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("l")

            Case "LabMaskWABLUE", "ctlImmobBWA"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("w")

            Case "LabShidoBLUEPart1", "LabShidoBLUEPart2", "LabShidoBLUEPart3"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("s")

            Case "LabChuiBLUEPart1", "LabChuiBLUEPart2", "LabChuiBLUEPart3"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("c")

            Case "LabHansokuBLUEdirect"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("x")

            Case "LabHansokuBLUE"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("h")

            Case "LabBlessureBLUE"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("m")

            Case "LabForfaitBLUE"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("f")

            Case "ctlImmobBIP"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("j")

            Case "ctlImmobBStart"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("i")

            Case "ctlImmobBFin"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("j")

        End Select
    End Sub

    ''' <summary>
    ''' Deletes the most recent occurrence of letter L together with the three characters just
    ''' before it, which is one whole entry only when the time text is three characters long. If L
    ''' does not occur, or the log is empty, the string is left as it is.
    ''' </summary>
    Private Sub EnlèveLetre_L_etTempsDanschTicketTestRetB(ByVal L As String)
        Dim lg As Integer
        Dim avant As String
        Dim apres As String
        lg = Len(chTicketTestRetB)

        ' Scanning from the end finds the newest entry with that letter, so older identical events
        ' stay in the log.
        For i = lg To 1 Step -1
            If Mid(chTicketTestRetB, i, 1) = L Then 'Il a renvoyé B, donc on enleve... BB    1,Len-4      + len-3
                ' Example: with "012A045S" and L = "A", the match is at i = 4, so avant = Mid(s,
                ' 1, 0) = "" and apres = "045S", which leaves "045S".
                avant = Mid(chTicketTestRetB, 1, i - 4)
                ' When the letter is the final character, nothing follows it, so the tail is
                ' empty.
                If i = lg Then
                    apres = ""
                Else
                    ' The length lg is larger than what remains, and Mid simply returns everything
                    ' up to the end of the string.
                    apres = Mid(chTicketTestRetB, i + 1, lg)
                End If

                chTicketTestRetB = avant & apres
                ' Stopping here ensures one call never removes more than one entry.
                Exit Sub
            End If
        Next

    End Sub

    ''' <summary>
    ''' Halts the main timer, raises the ChronoMainStoppé flag, and draws the main clock label in
    ''' the coulFond colour.
    ''' </summary>
    Private Sub StoppeChronoMainCourt()
        MainTimer.Enabled = False
        MainTimer.Stop()
        ChronoMainStoppé = True 'LAB force 0 sinon Bug
        LabChronoMAIN.ForeColor = coulFond
    End Sub

    ''' <summary>
    ''' Copies the displayed result into ResultFight and ResultTemp, hides the winner banner, and
    ''' then opens or closes the result ticket window.
    ''' </summary>
    Private Sub LabResult_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabResult.MouseDown


        Dim btnCliqué As Boolean
        btnCliqué = True
        ResultFight = LabResult.Text
        LabBannièreWinner.Visible = False
        ' A new FormTicketFight is created only on the click that shows it.
        ' Set before Show so the record window can read it when it opens.
        ResultTemp = LabResult.Text  'utilisé dans frmticketfight
        ' FrmTicketBascule decides what a click does: when it is False the window is closed and
        ' disposed and the flag becomes True; when it is True a window is shown and the flag
        ' returns to False, so successive clicks alternate.
        Select Case FrmTicketBascule
            Case False
                If FrmTicket IsNot Nothing Then FrmTicket.Close()
                FrmTicketBascule = True
                FormTicketFight.Dispose()

            ' btnCliqué is always True, so this branch behaves as Case True.
            Case btnCliqué
                FrmTicket = New FormTicketFight
                FrmTicket.Show()
                FrmTicketBascule = False
        End Select
    End Sub

    ''' <summary>
    ''' Shows TextBox2 filled with the category name, with all its text selected and focused, so
    ''' typing replaces the whole name.
    ''' </summary>
    Private Sub LabNomCat_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabNomCat.DoubleClick
        TextBox2.Visible = True
        TextBox2.Text = LabNomCat.Text
        TextBox2.ForeColor = Color.Black
        TextBox2.SelectAll()
        TextBox2.Focus()
    End Sub

    ''' <summary>
    ''' Aligns the left edge of the category label with LabFinale's left edge.
    ''' </summary>
    Private Sub CentrageNomCat()
        LabNomCat.Left = LabFinale.Left
    End Sub

    ''' <summary>
    ''' Returns True when coulButUtilisé equals the current BackColor of any of the three blue
    ''' hansoku or injury labels.
    ''' </summary>
    Private Function BleuDéjàEliminé() As Boolean

        Select Case coulButUtilisé
            Case LabHansokuBLUEdirect.BackColor, LabHansokuBLUE.BackColor, LabBlessureBLUE.BackColor
                BleuDéjàEliminé = True
            Case Else
                BleuDéjàEliminé = False
        End Select
    End Function

    ''' <summary>
    ''' Red counterpart of BleuDéjàEliminé, which compares coulButUtilisé with the red hansoku and
    ''' injury labels.
    ''' </summary>
    Private Function RougeDéjàEliminé() As Boolean

        Select Case coulButUtilisé
            Case LabHansokuREDdirect.BackColor, LabHansokuRED.BackColor, LabBlessureRED.BackColor
                RougeDéjàEliminé = True
            Case Else
                RougeDéjàEliminé = False
        End Select
    End Function

    ''' <summary>
    ''' Resets the displayed result and, when at least one side has points, stores the scoreboard in
    ''' tabPts before clearing the part and chui displays.
    ''' </summary>
    Private Sub Sauve()
        'On met à zéro le résultat
        LabResult.Text = "0 / 0"

        ' The result text is reset even on this early exit; at 0 to 0, tabPts keeps its previous
        ' contents and the displays are not cleared.
        If LabPTSRED.Text = "0" And LabPTSBLUE.Text = "0" Then Exit Sub

        ' Red values go in even slots and blue values in odd slots, with totals in 0–1, ippon in
        ' 2–9, wa in 10–17, shido in 18–23 and chui in 24–29.
        tabPts(0) = LabPTSRED.Text
        tabPts(1) = LabPTSBLUE.Text
        tabPts(2) = LabIpponREDPart1.Text
        tabPts(3) = LabIpponBLUEPart1.Text
        tabPts(4) = LabIpponREDPart2.Text
        tabPts(5) = LabIpponBLUEPart2.Text
        tabPts(6) = LabIppon2PTSREDPart3.Text
        tabPts(7) = LabIppon2PTSBLUEPart3.Text
        tabPts(8) = LabIppon3PTSREDPart3.Text
        tabPts(9) = LabIppon3PTSBLUEPart3.Text
        tabPts(10) = LabWAREDPart1.Text
        tabPts(11) = LabWABLUEPart1.Text
        tabPts(12) = LabWAREDPart2.Text
        tabPts(13) = LabWABLUEPart2.Text
        tabPts(14) = LabWAREDPart3.Text
        tabPts(15) = LabWABLUEPart3.Text
        tabPts(16) = LabMaskWARED.Text
        tabPts(17) = LabMaskWABLUE.Text
        tabPts(18) = LabShidoREDPart1.Text
        tabPts(19) = LabShidoBLUEPart1.Text
        tabPts(20) = LabShidoREDPart2.Text
        tabPts(21) = LabShidoBLUEPart2.Text
        tabPts(22) = LabShidoREDPart3.Text
        tabPts(23) = LabShidoBLUEPart3.Text
        tabPts(24) = LabChuiREDPart1.Text
        tabPts(25) = LabChuiBLUEPart1.Text
        tabPts(26) = LabChuiREDPart2.Text
        tabPts(27) = LabChuiBLUEPart2.Text
        tabPts(28) = LabChuiREDPart3.Text
        tabPts(29) = LabChuiBLUEPart3.Text


        ' These calls run only after the copy, so the values are read before the displays are
        ' cleared.
        EteintToutPart()
        EteintToutChui()

    End Sub

    ''' <summary>
    ''' Returns the result text with surrounding spaces trimmed; it is neither padded nor cut to a
    ''' fixed length.
    ''' </summary>
    Private Function FormateSaveResultsà10cars() As String
        FormateSaveResultsà10cars = Trim(LabResult.Text)
    End Function

    ''' <summary>
    ''' Clicking the final label turns off TexteDéfileTexteFinales and hides the label.
    ''' </summary>
    Private Sub LabFinale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabFinale.Click
        TexteDéfileTexteFinales.Enabled = False
        LabFinale.Visible = False

    End Sub

    ''' <summary>
    ''' Hides the banner first, so it is gone whatever the later prompt answer is.
    ''' </summary>
    Private Sub LabBannièreWinner_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabBannièreWinner.Click
        'Pour un HIKIWAKE, on propose 2 minutes de combat et on réinitialise

        LabBannièreWinner.Visible = False

        ' The extra-time prompt appears only for a HIKIWAKE banner when b_Equipe is False, and the
        ' trimmed comparison is case-sensitive; answering No changes nothing else.
        If Trim(LabBannièreWinner.Text) = "HIKIWAKE" And b_Equipe = False Then
            Dim res As Microsoft.VisualBasic.MsgBoxResult = MsgBox("2 Minutes add. ?", MsgBoxStyle.YesNo, "Info")
            If res = MsgBoxResult.Yes Then ''si oui
                réinitTimeMain2Min()
            End If
        End If
        ' Lab2minutes is hidden on every banner click, whether or not extra time was granted.
        Lab2minutes.Visible = False
    End Sub

End Class
