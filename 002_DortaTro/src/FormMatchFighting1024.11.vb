' Scores one side of a fight-match window for a red and a blue competitor. Clicks on the
' immobilisation labels add WA or IP points to the counters and totals. Each scored event is also
' appended to chTicketTestRetB as an elapsed-time stamp plus a code letter, uppercase for red and
' lowercase for blue. str_MSS_TempsEcoulé supplies the stamp from the main chronometer;
' EnrichitTicketFight adds entries and RéduitTicketFight removes the latest entry with a given
' letter, so both must map each control name to the same letters. Other handlers recompute totals,
' cancel or quit the match, and toggle a ticket window.
Partial Public Class FormMatchFighting1024
    Inherits System.Windows.Forms.Form

#Region "Gestion des points sur 8 pts"
    ''' <summary>
    ''' Raised by either red immobilisation label. A left click scores the value shown in
    ''' LabValImmobR ("WA" or "IP") and then clears both immobilisation chronos; a right click only
    ''' clears the red chrono. sender.MouseButtons is late bound and reads the shared
    ''' Control.MouseButtons state, not the e argument.
    ''' </summary>
    Private Sub LabValImmobR_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabValImmobR.MouseDown, LabValImmobR2.MouseDown
        If sender.MouseButtons = Windows.Forms.MouseButtons.Left Then
            Select Case LabValImmobR.Text
                Case "WA"
                    ' The throwaway control exists only to carry a Name that EnrichitTicketFight
                    ' recognises; "ctlImmobRWA" logs the same "W" letter as a direct WA entry, and
                    ' the control is disposed right after.
                    Dim ctlImmobRWA As New Windows.Forms.Control
                    ctlImmobRWA.Name = "ctlImmobRWA"
                    EnrichitTicketFight(ctlImmobRWA)
                    ctlImmobRWA.Dispose()
                    Dim EstVisible As Boolean = True
                    ' Same as testing LabMaskWARED.Visible: the WA goes into the masked counter
                    ' when it is shown, otherwise into LabWAREDPart3.
                    If EstVisible = LabMaskWARED.Visible Then
                        LabMaskWARED.Text = IncrémentationSansContrôleBouton(LabMaskWARED.Text)
                    Else
                        LabWAREDPart3.Text = IncrémentationSansContrôleBouton(LabWAREDPart3.Text)
                    End If
                    ' A WA adds one point to the total, the weight RefaitTotaux also gives it.
                    LabPTSRED.Text = IncrémentationSansContrôleBouton(LabPTSRED.Text)
                    ContrôlePoints()
                Case "IP"
                    Dim ctlImmobRIP As New Windows.Forms.Control
                    ctlImmobRIP.Name = "ctlImmobRIP"
                    ' For "ctlImmobRIP" the ticket gets two entries with the same stamp, letter
                    ' "J" then "K".
                    EnrichitTicketFight(ctlImmobRIP)
                    ctlImmobRIP.Dispose()
                    LabIppon2PTSREDPart3.Text = IncrémentationSansContrôleBouton(LabIppon2PTSREDPart3.Text)
                    ' Two increments because this ippon is worth 2, the weight RefaitTotaux gives
                    ' LabIppon2PTSREDPart3; a total of 3 becomes 5.
                    LabPTSRED.Text = IncrémentationSansContrôleBouton(LabPTSRED.Text)
                    LabPTSRED.Text = IncrémentationSansContrôleBouton(LabPTSRED.Text)
                    ContrôlePoints()
            End Select
            ' Both chronos are cleared after a left-click score, whichever side scored.
            EffaceChronoImmobRouge()
            EffaceChronoImmobBlue()
        ElseIf sender.MouseButtons = Windows.Forms.MouseButtons.Right Then
            EffaceChronoImmobRouge()
        End If
    End Sub
    ''' <summary>
    ''' Mirror of the red handler: the same WA/IP rules on the BLUE labels, lowercase ticket
    ''' letters, and a right click clears only the blue chrono.
    ''' </summary>
    Private Sub LabValImmobB_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabValImmobB.MouseDown, LabValImmobB2.MouseDown
        If sender.MouseButtons = Windows.Forms.MouseButtons.Left Then
            Select Case LabValImmobB.Text
                Case "WA"
                    Dim ctlImmobBWA As New Windows.Forms.Control
                    ctlImmobBWA.Name = "ctlImmobBWA"
                    EnrichitTicketFight(ctlImmobBWA)
                    ctlImmobBWA.Dispose()
                    Dim EstVisible As Boolean = True
                    If EstVisible = LabMaskWABLUE.Visible Then
                        LabMaskWABLUE.Text = IncrémentationSansContrôleBouton(LabMaskWABLUE.Text)
                    Else
                        LabWABLUEPart3.Text = IncrémentationSansContrôleBouton(LabWABLUEPart3.Text)
                    End If
                    LabPTSBLUE.Text = IncrémentationSansContrôleBouton(LabPTSBLUE.Text)
                    ContrôlePoints()
                Case "IP"
                    Dim ctlImmobBIP As New Windows.Forms.Control
                    ctlImmobBIP.Name = "ctlImmobBIP"
                    EnrichitTicketFight(ctlImmobBIP)
                    ctlImmobBIP.Dispose()
                    LabIppon2PTSBLUEPart3.Text = IncrémentationSansContrôleBouton(LabIppon2PTSBLUEPart3.Text)
                    ' Two increments for a 2-point ippon, as on the red side.
                    LabPTSBLUE.Text = IncrémentationSansContrôleBouton(LabPTSBLUE.Text)
                    LabPTSBLUE.Text = IncrémentationSansContrôleBouton(LabPTSBLUE.Text)
                    ContrôlePoints()
            End Select
            EffaceChronoImmobRouge()
            EffaceChronoImmobBlue()
        ElseIf sender.MouseButtons = Windows.Forms.MouseButtons.Right Then
            EffaceChronoImmobBlue()
        End If
    End Sub
    Private Sub LabRéinit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        VidePoints()
    End Sub

    ''' <summary>
    ''' Rebuilds both totals from the counters instead of incrementing them: WA counts 1, ippon
    ''' parts 1 and 2 and the 2-point part 3 count 2 each, and the 3-point counter counts 3.
    ''' Example: WA 1, part 1 at 1, part 2 at 0, 2-point 1, 3-point 1 gives 1 + 2 + 0 + 2 + 3 = 8.
    ''' Val turns empty or non-numeric text into 0.
    ''' </summary>
    Private Sub RefaitTotaux()
        ' The WA figure is read from LabMaskWARED only.
        Dim OldWA As Integer = Val(LabMaskWARED.Text)
        Dim OldIPON1 As Integer = Val(LabIpponREDPart1.Text)
        Dim OldIPON2 As Integer = Val(LabIpponREDPart2.Text)
        Dim OldIPON3 As Integer = Val(LabIppon2PTSREDPart3.Text)
        Dim OldIPON4 As Integer = Val(LabIppon3PTSREDPart3.Text)
        LabPTSRED.Text = OldWA + OldIPON1 * 2 + OldIPON2 * 2 + OldIPON3 * 2 + OldIPON4 * 3
        OldWA = Val(LabMaskWABLUE.Text)
        OldIPON1 = Val(LabIpponBLUEPart1.Text)
        OldIPON2 = Val(LabIpponBLUEPart2.Text)
        OldIPON3 = Val(LabIppon2PTSBLUEPart3.Text)
        OldIPON4 = Val(LabIppon3PTSBLUEPart3.Text)
        LabPTSBLUE.Text = OldWA + OldIPON1 * 2 + OldIPON2 * 2 + OldIPON3 * 2 + OldIPON4 * 3
    End Sub
#End Region

    Private Sub Label52_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label52.Click
        SonFinTemps()
    End Sub

#Region "Annulation du match"
    Private Sub LabAnnule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabAnnule.Click
        ' The flag is set before Close; LabQuit_Click closes without touching it, so the flag is
        ' the only difference between the two exits.
        MatchAnnulé = True
        Me.Close()
    End Sub
    Private Sub LabQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabQuit.Click
        Me.Close()
    End Sub
#End Region

#Region "declaration chaine qui contient le temps écoulé depuis le début du match"
    ''' <summary>
    ''' Returns the time elapsed since the bout started, as minutes followed directly by two-digit
    ''' seconds with no separator. LabChronoMAIN is read as remaining time "m:ss" and must contain a
    ''' colon. Example: FightTempsCombat 180 and chrono "1:25" give 85 remaining, 95 elapsed, result
    ''' "135".
    ''' </summary>
    Public Function str_MSS_TempsEcoulé() As String
        Dim tabChrono() As String
        Dim chTempMinutes As String
        Dim chTempSeconde As String
        Dim lesecondes As Integer
        Dim NbreSecond, NbreMinutes As Integer
        Dim TimeSecondes As Object
        chTempMinutes = Trim(LabChronoMAIN.Text)
        tabChrono = Split(chTempMinutes, ":")
        NbreMinutes = Val(tabChrono(0)) * 60
        NbreSecond = Val(tabChrono(1))
        TimeSecondes = NbreMinutes + NbreSecond
        lesecondes = FightTempsCombat - TimeSecondes
        ' Int floors the division, so 95 seconds gives minute 1, and Mod leaves 35 seconds.
        chTempMinutes = Int(lesecondes / 60)
        chTempSeconde = lesecondes Mod 60
        ' Pads seconds below 10, so 65 seconds gives "105". With a single-digit minute every stamp
        ' is three characters, the width EnlèveLetre_L_etTempsDanschTicketTestRetB relies on when
        ' it cuts entries out.
        If Len(chTempSeconde) = 1 Then
            chTempSeconde = "0" & chTempSeconde
        End If
        Return chTempMinutes & chTempSeconde
    End Function
#End Region

#Region "fonction qui à chaque point marqué ajoute la lettre le tempsecoule au tickettestretrait"
    ''' <summary>
    ''' Appends the current stamp plus a letter chosen from the control's Name, uppercase for RED
    ''' names and lowercase for BLUE. Select Case stops at the first matching Case, and a name not
    ''' listed appends nothing.
    ''' </summary>
    Private Sub EnrichitTicketFight(ByVal ctrlab As Windows.Forms.Control)
        Dim strTempsEcoule As String
        ' Computed once, so both entries written for an immobilisation ippon share one stamp.
        strTempsEcoule = str_MSS_TempsEcoulé()
        Select Case ctrlab.Name
            Case "LabIpponREDPart1"
                chTicketTestRetB &= strTempsEcoule & "A"
            Case "LabIpponREDPart2"
                chTicketTestRetB &= strTempsEcoule & "B"
            ' At elapsed "135", "ctlImmobRIP" appends "135J135K", while LabIppon2PTSREDPart3
            ' appends only "135K".
            Case "LabIppon2PTSREDPart3", "ctlImmobRIP"
                If ctrlab.Name = "ctlImmobRIP" Then chTicketTestRetB &= strTempsEcoule & "J"
                chTicketTestRetB &= strTempsEcoule & "K"
            Case "LabIppon3PTSREDPart3"
                chTicketTestRetB &= strTempsEcoule & "L"
            Case "LabMaskWARED", "ctlImmobRWA"
                chTicketTestRetB &= strTempsEcoule & "W"
            ' Any of the three shido parts maps to one letter, so the ticket records the event but
            ' not which part was used.
            Case "LabShidoREDPart1", "LabShidoREDPart2", "LabShidoREDPart3"
                chTicketTestRetB &= strTempsEcoule & "S"
            Case "LabChuiREDPart1", "LabChuiREDPart2", "LabChuiREDPart3"
                chTicketTestRetB &= strTempsEcoule & "C"
            Case "LabHansokuREDdirect"
                chTicketTestRetB &= strTempsEcoule & "X"
            Case "LabHansokuRED"
                chTicketTestRetB &= strTempsEcoule & "H"
            Case "LabBlessureRED"
                chTicketTestRetB &= strTempsEcoule & "M"
            Case "LabForfaitRED"
                chTicketTestRetB &= strTempsEcoule & "F"
            Case "ctlImmobRIP"
                chTicketTestRetB &= strTempsEcoule & "J"
            Case "ctlImmobRStart"
                chTicketTestRetB &= strTempsEcoule & "I"
            Case "ctlImmobRFin"
                chTicketTestRetB &= strTempsEcoule & "J"
            Case "LabIpponBLUEPart1"
                chTicketTestRetB &= strTempsEcoule & "a"
            Case "LabIpponBLUEPart2"
                chTicketTestRetB &= strTempsEcoule & "b"
            Case "LabIppon2PTSBLUEPart3", "ctlImmobBIP"
                If ctrlab.Name = "ctlImmobBIP" Then chTicketTestRetB &= strTempsEcoule & "j"
                chTicketTestRetB &= strTempsEcoule & "k"
            Case "LabIppon3PTSBLUEPart3"
                chTicketTestRetB &= strTempsEcoule & "l"
            Case "LabMaskWABLUE", "ctlImmobBWA"
                chTicketTestRetB &= strTempsEcoule & "w"
            Case "LabShidoBLUEPart1", "LabShidoBLUEPart2", "LabShidoBLUEPart3"
                chTicketTestRetB &= strTempsEcoule & "s"
            Case "LabChuiBLUEPart1", "LabChuiBLUEPart2", "LabChuiBLUEPart3"
                chTicketTestRetB &= strTempsEcoule & "c"
            Case "LabHansokuBLUEdirect"
                chTicketTestRetB &= strTempsEcoule & "x"
            Case "LabHansokuBLUE"
                chTicketTestRetB &= strTempsEcoule & "h"
            Case "LabBlessureBLUE"
                chTicketTestRetB &= strTempsEcoule & "m"
            Case "LabForfaitBLUE"
                chTicketTestRetB &= strTempsEcoule & "f"
            Case "ctlImmobBIP"
                chTicketTestRetB &= strTempsEcoule & "j"
            Case "ctlImmobBStart"
                chTicketTestRetB &= strTempsEcoule & "i"
            Case "ctlImmobBFin"
                chTicketTestRetB &= strTempsEcoule & "j"
        End Select
    End Sub
    ''' <summary>
    ''' Undoes EnrichitTicketFight for the same control name by removing the last entry with the
    ''' matching letter. For immobilisation ippon names it removes the "J" entry, then the "K"
    ''' entry, the two letters that were added.
    ''' </summary>
    Private Sub RéduitTicketFight(ByVal ctrlab As Windows.Forms.Control)
        Dim strTempsEcoule As String
        strTempsEcoule = str_MSS_TempsEcoulé()
        Select Case ctrlab.Name
            Case "LabIpponREDPart1"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("A")
            Case "LabIpponREDPart2"
                EnlèveLetre_L_etTempsDanschTicketTestRetB("B")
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
    ''' Scans chTicketTestRetB from the end and removes the last occurrence of L with the three
    ''' characters before it, where a three-character stamp sits; the rest is joined unchanged. If L
    ''' is absent or the ticket is empty, nothing changes. Example: "035W135K" with L "W" finds i 4
    ''' and leaves "135K".
    ''' </summary>
    Private Sub EnlèveLetre_L_etTempsDanschTicketTestRetB(ByVal L As String)
        Dim taille As Integer = Len(chTicketTestRetB)
        Dim i As Integer
        Dim premierePartiePhrase As String
        Dim deuxièmePartiePhrase As String
        For i = taille To 1 Step -1
            If Mid(chTicketTestRetB, i, 1) = L Then
                ' Length i - 4 keeps everything before the stamp; at i 4 the length is 0 and this
                ' part is empty.
                premierePartiePhrase = Mid(chTicketTestRetB, 1, i - 4)
                If i = taille Then
                    deuxièmePartiePhrase = ""
                Else
                    ' A length of taille reaches past the end, so Mid returns everything after the
                    ' letter.
                    deuxièmePartiePhrase = Mid(chTicketTestRetB, i + 1, taille)
                End If
                chTicketTestRetB = premierePartiePhrase & deuxièmePartiePhrase
                Exit For
            End If
        Next
    End Sub
#End Region

    ''' <summary>
    ''' Stores LabResult's text in ResultFight and ResultTemp and hides the winner banner, then
    ''' toggles the ticket window. When FrmTicketBascule is False, any open FormTicketFight is
    ''' closed and disposed and the flag becomes True. When it is True, a new one is shown and the
    ''' flag becomes False, so successive clicks open and close the ticket in turn.
    ''' </summary>
    Private Sub LabResult_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabResult.MouseDown
        Dim EstVisible As Boolean = True
        ResultFight = LabResult.Text
        LabBannièreWinner.Visible = False
        ResultTemp = LabResult.Text
        Select Case FrmTicketBascule
            Case False
                If FrmTicket IsNot Nothing Then
                    FrmTicket.Close()
                    FrmTicket.Dispose()
                End If
                FrmTicketBascule = True
            ' EstVisible is True, so this is Case True.
            Case EstVisible
                FrmTicket = New FormTicketFight
                FrmTicket.Show()
                FrmTicketBascule = False
        End Select
    End Sub
End Class
