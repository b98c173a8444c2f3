' Records the finished bout's outcome when the form closes. It sets winner and loser names in
' ModInit from a numeric result code and the result label text. It fills the points from that same
' text and builds a save string from the scoring labels, a status flag, a formatted result and the
' main chrono. The "$"-separated ticket in ModInit.chTicketTestRetB is rewritten with the final
' result and duration before it is appended, and the combined string is stored in gTab. The
' handler then stops and disposes the form's timers.
Partial Public Class FormMatchFighting1024
    Inherits System.Windows.Forms.Form

#Region "Declaration"

#End Region 'Déclaration

#Region "Événements du formulaire"

    Private Sub FormMatchFighting1024_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' PoulOk is only used as the second Case label below, so that branch matches when the mask
        ' label is visible.
        Dim PoulOk = True

        Dim MatchPoua_kuwa As String
        With Me

            ' Code 0 goes to the draw handling, codes 1, 3 and 5 make red the winner, and codes 2,
            ' 4 and 6 make blue the winner; any other code leaves the names unchanged.
            Select Case WinIs_0Egal_1Red_2Blue_3NbPartRed_4NbPartBlue_5NbIpRed_6NbIpBlue()

                'Hantei Nul
                Case 0
                    ' Inside a draw, the letters after each zero in the result text pick
                    ' placeholder names: "XXXXX", dashes, or a mix of the two. Any text not listed
                    ' falls to an ordinary Hikiwake.
                    Select Case .LabResult.Text

                        '---------
                        'Dans cette bloc:
                        '  0X / 0X:  Rouge i pena H M F,      Blanc i pena  X
                        '  0H/ 0H / 0F/ 0F / 0M / 0M:        Les deux i pena  H M F
                        '  0X / 0H    0X / 0M    0X / 0F     Rouge i pena X  Blanc i pena  H M F
                        '  0H / 0X    0M / 0X    0F / 0X     Rouge i pena H M F  Blanc i pena  X
                        '---------
                        Case "0X / 0X"  'Les deux pena X → Hikiwake absolu
                            ModInit.NomDuVainqueur = "XXXXX"
                            ModInit.NomDuPerdant = "XXXXX"

                        Case "0H / 0H", "0F / 0F", "0M / 0M"    'Tout les deux Hansoku Make, Fusen Make ou Mikeisiki, donc 2 perdants sans gagnants
                            ModInit.NomDuVainqueur = "- - - - - - - - - - - - - - - - -"
                            ModInit.NomDuPerdant = "- - - - - - - - - - - - - - - - -"

                        Case "0X / 0H", "0X / 0M", "0X / 0F"
                            ModInit.NomDuVainqueur = "- - - - - - - - - - - - - - - - -"
                            ModInit.NomDuPerdant = "XXXXX"

                        Case "0H / 0X", "0M / 0X", "0X / 0F", "0F / 0X"
                            ModInit.NomDuVainqueur = "- - - - - - - - - - - - - - - - -"
                            ModInit.NomDuPerdant = "XXXXX"

                        Case "0H / 0M", "0H / 0F", "0M / 0H", "0F / 0H", "0F / 0M"  'Fusen Make contre Hansoku Make, Fusen Make contre M
                            ModInit.NomDuVainqueur = "- - - - - - - - - - - - - - - - -"
                            ModInit.NomDuPerdant = "- - - - - - - - - - - - - - - - -"

                        Case Else 'Sinon Hikiwake Normal
                            ModInit.NomDuVainqueur = "Hikiwake"
                            ModInit.NomDuPerdant = "Hikiwake"
                    End Select

                'KIKEN
                Case 1, 3, 5
                    ModInit.NomDuVainqueur = chSAVEnomCompletRED
                    ModInit.NomDuPerdant = chSAVEnomCompletBLUE

                Case 2, 4, 6
                    ModInit.NomDuVainqueur = chSAVEnomCompletBLUE
                    ModInit.NomDuPerdant = chSAVEnomCompletRED
            End Select

            ' Both point values are taken from the result label text, whichever side won.
            ModInit.PointsDuVainqueur = ScoreGauche(.LabResult.Text)
            ModInit.PointsDuPerdant = ScoreDroite(.LabResult.Text)

            'MakeaSaveString
            MatchPoua_kuwa = "" 'A ne pas enlever
            ' The thirty label values are appended in a fixed order, red then blue for each
            ' scoring item, so any reader of the stored string depends on this order.
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabPTSRED.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabPTSBLUE.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabIpponREDPart1.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabIpponBLUEPart1.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabIpponREDPart2.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabIpponBLUEPart2.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabIppon2PTSREDPart3.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabIppon2PTSBLUEPart3.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabIppon3PTSREDPart3.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabIppon3PTSBLUEPart3.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabWAREDPart1.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabWABLUEPart1.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabWAREDPart2.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabWABLUEPart2.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabWAREDPart3.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabWABLUEPart3.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabMaskWARED.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabMaskWABLUE.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabShidoREDPart1.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabShidoBLUEPart1.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabShidoREDPart2.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabShidoBLUEPart2.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabShidoREDPart3.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabShidoBLUEPart3.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabChuiREDPart1.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabChuiBLUEPart1.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabChuiREDPart2.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabChuiBLUEPart2.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabChuiREDPart3.Text)
            MatchPoua_kuwa = MatchPoua_kuwa & FormatPourSave(.LabChuiBLUEPart3.Text)

            ' A visible mask label appends "OK" and a hidden one appends "LT", because PoulOk is
            ' True.
            Select Case .LabMaskWARED.Visible

                Case False
                    MatchPoua_kuwa = MatchPoua_kuwa & "LT"

                Case PoulOk
                    MatchPoua_kuwa = MatchPoua_kuwa & "OK"
            End Select

            MatchPoua_kuwa = MatchPoua_kuwa & FormateSaveResultsà10cars()

            ' The chrono text is appended as displayed, without going through FormatPourSave.
            MatchPoua_kuwa = MatchPoua_kuwa & .LabChronoMAIN.Text

            'Met le résultat et la durée combats le fichier chTicketTestRetB au dernier combat

            If Len(ModInit.chTicketTestRetB) > 0 Then
                ' This must run before the ticket is appended below, so the stored string carries
                ' the updated result and duration; an empty ticket is left untouched.
                MetLeResult_et_Durée_Dans_chTicketTestRetB()
            End If

            'Sauve dans TableMtsr la chaine correspondant au dernier match

            MatchPoua_kuwa = MatchPoua_kuwa + "$" + ModInit.chTicketTestRetB

            ' Pool tables always write to slot 1601, overwriting the previous value there.
            ' Otherwise the slot depends on the match number, e.g. NumMatch 3 writes gTab(1603).
            If TypTabDePoules Then

                gTab(1601) = MatchPoua_kuwa

            Else

                gTab(1600 + NumMatch) = MatchPoua_kuwa

            End If

            'FermeUnMatchFighting:
            Me.MainTimer.Enabled = False
            ' Each timer is disabled before Close and Dispose, so no tick runs against the form
            ' while it is being torn down.
            Me.ImmobRougeTimer.Enabled = False
            Me.ImmobBlueTimer.Enabled = False
            Me.MainTimer.Close()
            Me.ImmobRougeTimer.Close()
            Me.ImmobBlueTimer.Close()
            Me.MainTimer.Dispose()
            Me.ImmobRougeTimer.Dispose()
            Me.ImmobBlueTimer.Dispose()
            Me.TexteDéfileTexteFinales.Enabled = False
            Me.TexteDéfileTexteFinales.Close()
            Me.TexteDéfileTexteFinales.Dispose()
            ' Clearing AfficheFinale leaves no finals text in ModInit for the next form to pick
            ' up.
            ModInit.AfficheFinale = ""
        End With
    End Sub

#End Region 'Événements du formulaire

#Region "Fonctions"

    ''' <summary>
    ''' Rewrites the "$"-separated ticket in place. It replaces field 7 with the elapsed time and
    ''' field 11 with the result label text. The ticket must hold at least 13 fields, indices 0 to
    ''' 12; only those are joined back, so any later fields are dropped.
    ''' </summary>
    Private Sub MetLeResult_et_Durée_Dans_chTicketTestRetB()
        Dim T() As String
        Dim out As String

        T = Split(ModInit.chTicketTestRetB, "$")

        'Chrono Main Display
        T(7) = str_MSS_TempsEcoulé()

        'Résult Finale du combat
        T(11) = Me.LabResult.Text

        If Trim(T(4)) = "" Then
            ' A blank field 4 is filled with the file name of gTab(1), without folder or
            ' extension, e.g. "Tournoi" for a path ending in "Tournoi.txt".
            T(4) = System.IO.Path.GetFileNameWithoutExtension(gTab(1))
        End If

        out = T(0) & "$" & T(1) & "$" & T(2) & "$" & T(3) & "$" & T(4) & "$" & T(5) & "$" & T(6) & "$" & T(7) & "$" & T(8) & "$" & T(9) & "$" & T(10) & "$" & T(11) & "$" & T(12)
        ModInit.chTicketTestRetB = out

    End Sub

#End Region 'Fonctions

End Class
