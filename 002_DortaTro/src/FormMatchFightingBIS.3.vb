' Finalizes a bout when the fighting form closes. It settles the winner and loser names and points
' from the displayed result, packs the scoreboard labels into one record stored in the shared gTab
' array, then shuts down the form's timers. In individual mode the winner comes from the
' WinIs_0Egal_1Red_2Blue_3NbPartRed_4NbPartBlue_5NbIpRed_6NbIpBlue code. In team mode the team
' result label is copied in instead. If the ticket string chTicketTestRetB is set, it is first
' refreshed with the result and elapsed time, then appended as a "$" field before the "£" team
' tag.
Imports CrystalDecisions.CrystalReports.Engine
Imports Microsoft.VisualBasic.PowerPacks
Imports ADODB.ConnectionStringProperties
Imports ADODB
Imports System.IO
Imports System.Runtime.InteropServices.Marshal
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Windows.Forms
Imports CrystalDecisions.Shared
Imports System.Timers
Imports excel = Microsoft.Office.Interop.Excel

Partial Public Class FormMatchFightingBIS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form closes and does all end-of-bout bookkeeping before the timers are
    ''' released.
    ''' </summary>
    Private Sub FormMatchFighting1024_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Dim k As Integer
        Dim ChTabtabToSAVE As String
        Dim r As Boolean
        Dim tookFightValide As Boolean


        r = True

        ' Team bouts skip the winner-name logic and take their result from the team result label.
        If Not b_Equipe Then
            ' Code 0 is a draw. Codes 1, 3 and 5 make red the winner and codes 2, 4 and 6 make
            ' blue the winner.
            Select Case WinIs_0Egal_1Red_2Blue_3NbPartRed_4NbPartBlue_5NbIpRed_6NbIpBlue()
                Case 0
                    ' For a draw, the result text picks the placeholder names, e.g. "0X / 0X"
                    ' marks both sides "XXXXX".
                    Select Case LabResult.Text
                        Case "0X / 0X"
                            NomDuVainqueur = "XXXXX"
                            NomDuPerdant = "XXXXX"
                        Case "0H / 0H", "0F / 0F", "0M / 0M"
                            NomDuVainqueur = "- - - - - - - - - - - - - - - - -"
                            NomDuPerdant = "- - - - - - - - - - - - - - - - -"
                        Case "0X / 0H", "0X / 0M", "0X / 0F"
                            NomDuVainqueur = "- - - - - - - - - - - - - - - - -"
                            NomDuPerdant = "XXXXX"
                        Case "0H / 0X", "0M / 0X", "0X / 0F", "0F / 0X"
                            NomDuVainqueur = "- - - - - - - - - - - - - - - - -"
                            NomDuPerdant = "XXXXX"
                        Case "0H / 0M", "0H / 0F", "0M / 0H", "0F / 0H", "0F / 0M"
                            NomDuVainqueur = "- - - - - - - - - - - - - - - - -"
                            NomDuPerdant = "- - - - - - - - - - - - - - - - -"
                        ' Any draw text not listed, such as a tied score with points, names both
                        ' sides "Hikiwake".
                        Case Else
                            NomDuVainqueur = "Hikiwake"
                            NomDuPerdant = "Hikiwake"
                    End Select
                Case 1, 3, 5
                    NomDuVainqueur = chSAVEnomCompletRED
                    NomDuPerdant = chSAVEnomCompletBLUE
                Case 2, 4, 6
                    NomDuVainqueur = chSAVEnomCompletBLUE
                    NomDuPerdant = chSAVEnomCompletRED
            End Select

            ' The pool rewrite happens before the points are read, so the points come from the
            ' rewritten text.
            If Poule Then LabResult.Text = ResultPoule(LabResult.Text)
            ' The points are read from the left and right halves of the result text, as ModOptions
            ' splits it.
            PointsDuVainqueur = ModOptions.ScoreGauche(LabResult.Text)
            PointsDuPerdant = ModOptions.ScoreDroite(LabResult.Text)
        Else
            LabResult.Text = Lab_Resul_Team.Text
            PointsDuVainqueur = ModOptions.ScoreGauche(LabResult.Text)
            PointsDuPerdant = ModOptions.ScoreDroite(LabResult.Text)
        End If

        ' Fields are appended here in a fixed order with no separator added between labels, so
        ' each value's place in the record depends on this order.
        ChTabtabToSAVE = ""

        ChTabtabToSAVE += FormatPourSave(LabPTSRED.Text)
        ChTabtabToSAVE += FormatPourSave(LabPTSBLUE.Text)


        ChTabtabToSAVE += FormatPourSave(LabIpponREDPart1.Text)

        ChTabtabToSAVE += FormatPourSave(LabIpponBLUEPart1.Text)
        ChTabtabToSAVE += FormatPourSave(LabIpponREDPart2.Text)
        ChTabtabToSAVE += FormatPourSave(LabIpponBLUEPart2.Text)

        ChTabtabToSAVE += FormatPourSave(LabIppon2PTSREDPart3.Text)
        ChTabtabToSAVE += FormatPourSave(LabIppon2PTSBLUEPart3.Text)
        ChTabtabToSAVE += FormatPourSave(LabIppon3PTSREDPart3.Text)
        ChTabtabToSAVE += FormatPourSave(LabIppon3PTSBLUEPart3.Text)

        ChTabtabToSAVE += FormatPourSave(LabWAREDPart1.Text)
        ChTabtabToSAVE += FormatPourSave(LabWABLUEPart1.Text)
        ChTabtabToSAVE += FormatPourSave(LabWAREDPart2.Text)
        ChTabtabToSAVE += FormatPourSave(LabWABLUEPart2.Text)
        ChTabtabToSAVE += FormatPourSave(LabWAREDPart3.Text)
        ChTabtabToSAVE += FormatPourSave(LabWABLUEPart3.Text)

        ChTabtabToSAVE += FormatPourSave(LabMaskWARED.Text)
        ChTabtabToSAVE += FormatPourSave(LabMaskWABLUE.Text)

        ' SAV Fautes

        ChTabtabToSAVE += FormatPourSave(LabShidoREDPart1.Text)
        ChTabtabToSAVE += FormatPourSave(LabShidoBLUEPart1.Text)
        ChTabtabToSAVE += FormatPourSave(LabShidoREDPart2.Text)
        ChTabtabToSAVE += FormatPourSave(LabShidoBLUEPart2.Text)
        ChTabtabToSAVE += FormatPourSave(LabShidoREDPart3.Text)
        ChTabtabToSAVE += FormatPourSave(LabShidoBLUEPart3.Text)
        ChTabtabToSAVE += FormatPourSave(LabChuiREDPart1.Text)
        ChTabtabToSAVE += FormatPourSave(LabChuiBLUEPart1.Text)
        ChTabtabToSAVE += FormatPourSave(LabChuiREDPart2.Text)
        ChTabtabToSAVE += FormatPourSave(LabChuiBLUEPart2.Text)
        ChTabtabToSAVE += FormatPourSave(LabChuiREDPart3.Text)
        ChTabtabToSAVE += FormatPourSave(LabChuiBLUEPart3.Text)
        ' r is always True, so this writes "LT" when the red wa mask is hidden and "OK" when it is
        ' shown.
        If LabMaskWARED.Visible = False Then
            ChTabtabToSAVE += "LT"
        Else
            If LabMaskWARED.Visible = r Then
                ChTabtabToSAVE += "OK"
            End If
        End If

        ChTabtabToSAVE += FormateSaveResultsà10cars()

        ChTabtabToSAVE += "$" & LabChronoMAIN.Text


        ' The ticket is only rewritten when non-empty. Splitting an empty string gives a single
        ' element, so the index 7 write would fail.
        If Len(chTicketTestRetB) > 0 Then MetLeResult_et_Durée_Dans_chTicketTestRetB()


        ChTabtabToSAVE += "$" & chTicketTestRetB

        ' With no "£" present, "£" and the team tag are appended. Otherwise Mid keeps the text up
        ' to and including the first "£", which drops anything after it, and then appends the tag.
        k = InStr(ChTabtabToSAVE, "£")
        If k = 0 Then ChTabtabToSAVE = ChTabtabToSAVE & "£" & PanelTeam.Tag Else ChTabtabToSAVE = Mid(ChTabtabToSAVE, 1, k) & PanelTeam.Tag
        ' Pool tables always use slot 1601. Other bouts use 1600 plus the match number, e.g. match
        ' 3 goes to gTab(1603).
        If TypTabDePoules Then
            gTab(1601) = ChTabtabToSAVE
        Else
            gTab(1600 + NumMatch) = ChTabtabToSAVE
        End If

        ' Each timer is disabled before it is closed and disposed, so no further tick runs while
        ' the form goes away.
        MainTimer.Enabled = False
        ImmobRougeTimer.Enabled = False
        ImmobBlueTimer.Enabled = False
        MainTimer.Close()
        ImmobRougeTimer.Close()
        ImmobBlueTimer.Close()
        MainTimer.Dispose()
        ImmobRougeTimer.Dispose()
        ImmobBlueTimer.Dispose()
        TexteDéfileTexteFinales.Enabled = False
        TexteDéfileTexteFinales.Close()
        TexteDéfileTexteFinales.Dispose()
        AfficheFinale = ""
    End Sub

    ''' <summary>
    ''' Rewrites chTicketTestRetB in place with the final result and duration. It is called only
    ''' when the string is non-empty.
    ''' </summary>
    Private Sub MetLeResult_et_Durée_Dans_chTicketTestRetB()

        Dim ligneinGtab() As String
        ligneinGtab = Split(chTicketTestRetB, "$")

        ' The duration is the time elapsed on the main chrono, e.g. "253" for 2:53.
        ligneinGtab(7) = str_MSS_TempsEcoulé()

        ' Field 11 receives the result text as it stands at this point, after any pool rewrite.
        ligneinGtab(11) = LabResult.Text
        ' Field 4 falls back first to the file name of gTab(1) and then to NomCat when it is still
        ' blank.
        If Trim(ligneinGtab(4)) = "" Then ligneinGtab(4) = System.IO.Path.GetFileNameWithoutExtension(gTab(1)) ' affectation du dossier courant
        If Trim(ligneinGtab(4)) = "" Then ligneinGtab(4) = NomCat


        ' The rebuild reads fields 0 to 12, so the ticket must hold at least 13 "$"-separated
        ' fields. Any fields after index 12 are not kept.
        chTicketTestRetB = ligneinGtab(0) & "$" & ligneinGtab(1) & "$" & ligneinGtab(2) & "$" & ligneinGtab(3) & "$" & ligneinGtab(4) & "$" & ligneinGtab(5) & "$" & ligneinGtab(6) & "$" & ligneinGtab(7) & "$" & ligneinGtab(8) & "$" & ligneinGtab(9) & "$" & ligneinGtab(10) & "$" & ligneinGtab(11) & "$" & ligneinGtab(12)

    End Sub


End Class
