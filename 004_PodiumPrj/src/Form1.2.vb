Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class Form1
    Inherits Form

#Region "Déclaration des variables locales"


    'Les variables suivantes ont une portée sur toute la feuille
    'mais sont modifiables avec les menus Données et Endroit

#End Region

    ''' <summary>
    ''' Copies the 40 podium entries of TabPodiums, the two titles and the date into numbered report
    ''' items, then shows the report in a modal viewer. The report layout depends on these numbers:
    ''' TabPodiums(k) always goes to item k+2, and the rank labels use items 42 to 73.
    ''' </summary>
    Private Sub idxInfà40()
        ' Items 0, 1 and 74 hold the header fields. Item 74 lies outside the 2 to 73 range used
        ' for placings.
        ModReports.MetChDansItem(Titre, 0, rept1)
        ModReports.MetChDansItem(Titre1, 74, rept1)
        ModReports.MetChDansItem(dateCompét, 1, rept1)

        ' Each event owns five consecutive entries of TabPodiums, and its four labels start at
        ' item 42 + 4e. For example, the triple is the third event (e = 2), so entries 10 to 14 go
        ' to items 12 to 16 and their labels to items 50 to 53.
        If idx < UBound(TabPodiums) Then    'idx1 Position pour le 1er du saut
            Call ModReports.MetChDansItem(TabPodiums(0), 2, rept1)
        End If
        ' Unlike the other four steps of an event, this step advances idx outside its guard. Once
        ' any guard fails, idx is already past the bound or at 40, and it only grows. So every
        ' later guard fails too, and the rest of the report stays empty.
        idx = idx + 1

        ' Either limit stops the writing. 40 is the slot count (8 events times 5 entries), and the
        ' UBound test keeps a shorter TabPodiums from being read past its end.
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx2 = Position pour le 2ieme du saut
            ' The first entry of an event never gets a rank label. A label is written only for a
            ' non-blank name, so an empty placing leaves its label blank. Its name field is still
            ' written, with the blank text.
            If Trim(TabPodiums(1)) <> "" Then
                ModReports.MetChDansItem("1 -", 42, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(1), 3, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx3 = Position pour le 3ieme du saut
            If Trim(TabPodiums(2)) <> "" Then
                ModReports.MetChDansItem("2 -", 43, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(2), 4, rept1)
            idx = idx + 1
        End If
        ' The fourth and fifth entries both receive "3 -", so each event prints two third places.
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then   'idx4 = Position pour le 3ieme du saut
            If Trim(TabPodiums(3)) <> "" Then
                ModReports.MetChDansItem("3 -", 44, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(3), 5, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then   'idx5 = Position pour le 3ieme du saut
            If Trim(TabPodiums(4)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("3 -", 45, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(4), 6, rept1)
            idx = idx + 1
        End If


        ' Same five-step pattern as the first event, shifted by 5 in TabPodiums and item numbers
        ' and by 4 in label numbers.
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx1 Position pour le 1er du sectoriel
            Call ModReports.MetChDansItem(TabPodiums(5), 7, rept1)
        End If
        idx = idx + 1
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx2 = Position pour le 2ieme du sectoriel
            If Trim(TabPodiums(6)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("1 -", 46, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(6), 8, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx3 = Position pour le 3ieme du sectoriel
            If Trim(TabPodiums(7)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("2 -", 47, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(7), 9, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx4 = Position pour le 3ieme du sectoriel
            If Trim(TabPodiums(8)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("3 -", 48, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(8), 10, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx5 = Position pour le 3ieme du sectoriel
            If Trim(TabPodiums(9)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("3 -", 49, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(9), 11, rept1)
            idx = idx + 1
        End If


        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx1 Position pour le 1er du triple
            Call ModReports.MetChDansItem(TabPodiums(10), 12, rept1)
        End If
        idx = idx + 1
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx2 = Position pour le 2ieme du triple
            If Trim(TabPodiums(11)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("1 -", 50, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(11), 13, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx3 = Position pour le 3ieme du triple
            If Trim(TabPodiums(12)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("2 -", 51, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(12), 14, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx4 = Position pour le 3ieme du triple
            If Trim(TabPodiums(13)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("3 -", 52, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(13), 15, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx5 = Position pour le 3ieme du triple
            If Trim(TabPodiums(14)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("3 -", 53, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(14), 16, rept1)
            idx = idx + 1
        End If


        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx1 Position pour le 1er du penta
            Call ModReports.MetChDansItem(TabPodiums(15), 17, rept1)
        End If
        idx = idx + 1
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx2 = Position pour le 2ieme du penta
            If Trim(TabPodiums(16)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("1 -", 54, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(16), 18, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx3 = Position pour le 3ieme du penta
            If Trim(TabPodiums(17)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("2 -", 55, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(17), 19, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx4 = Position pour le 3ieme du penta
            If Trim(TabPodiums(18)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("3 -", 56, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(18), 20, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx5 = Position pour le 3ieme du penta
            If Trim(TabPodiums(19)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("3 -", 57, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(19), 21, rept1)
            idx = idx + 1
        End If

        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx1 Position pour le 1er du global
            Call ModReports.MetChDansItem(TabPodiums(20), 22, rept1)
        End If
        idx = idx + 1
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx2 = Position pour le 2ieme du global
            If Trim(TabPodiums(21)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("1 -", 58, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(21), 23, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx3 = Position pour le 3ieme du global
            If Trim(TabPodiums(22)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("2 -", 59, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(22), 24, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx4 = Position pour le 3ieme du global
            If Trim(TabPodiums(23)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("3 -", 60, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(23), 25, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx5 = Position pour le 3ieme du global
            If Trim(TabPodiums(24)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("3 -", 61, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(24), 26, rept1)
            idx = idx + 1
        End If

        ' Team categories start here and keep the same pattern. Entries 25 to 39 fill items 27 to
        ' 41, and their labels fill items 62 to 73.
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx1 Position pour le 1er du saut par equipe
            Call ModReports.MetChDansItem(TabPodiums(25), 27, rept1)
        End If
        idx = idx + 1
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx2 = Position pour le 2ieme du saut par equipe
            If Trim(TabPodiums(26)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("1 -", 62, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(26), 28, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx3 = Position pour le 3ieme du saut par equipe
            If Trim(TabPodiums(27)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("2 -", 63, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(27), 29, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx4 = Position pour le 3ieme du saut par equipe
            If Trim(TabPodiums(28)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("3 -", 64, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(28), 30, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx5 = Position pour le 3ieme du saut par equipe
            If Trim(TabPodiums(29)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("3 -", 65, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(29), 31, rept1)
            idx = idx + 1
        End If

        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx1 Position pour le 1er du triple par equipe
            Call ModReports.MetChDansItem(TabPodiums(30), 32, rept1)
        End If
        idx = idx + 1
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx2 = Position pour le 2ieme du triple par equipe
            If Trim(TabPodiums(31)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("1 -", 66, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(31), 33, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx3 = Position pour le 3ieme du triple par equipe
            If Trim(TabPodiums(32)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("2 -", 67, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(32), 34, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx4 = Position pour le 3ieme du triple par equipe
            If Trim(TabPodiums(33)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("3 -", 68, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(33), 35, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx5 = Position pour le 3ieme du triple par equipe
            If Trim(TabPodiums(34)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("3 -", 69, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(34), 36, rept1)
            idx = idx + 1
        End If


        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx1 Position pour le 1er du penta par equipe
            Call ModReports.MetChDansItem(TabPodiums(35), 37, rept1)
        End If
        idx = idx + 1
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx2 = Position pour le 2ieme du penta par equipe
            If Trim(TabPodiums(36)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("1 -", 70, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(36), 38, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx3 = Position pour le 3ieme du penta par equipe
            If Trim(TabPodiums(37)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("2 -", 71, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(37), 39, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx4 = Position pour le 3ieme du penta par equipe
            If Trim(TabPodiums(38)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("3 -", 72, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(38), 40, rept1)
            idx = idx + 1
        End If
        If (idx < 40) And (idx <= UBound(TabPodiums)) Then    'idx5 = Position pour le 3ieme du penta par equipe
            If Trim(TabPodiums(39)) <> "" Then 'S'il y a aucun participant, laisse ces champs vides (sinon...)
                ModReports.MetChDansItem("3 -", 73, rept1)
            End If
            ModReports.MetChDansItem(TabPodiums(39), 41, rept1)
            idx = idx + 1
        End If

        'Charge le formulaire à partir de l'objet rpt
        Dim myForm As Form2 = New Form2

        myForm.CrystalReportViewer1.ReportSource = rept1
        ' ShowDialog blocks until the user closes the viewer window, so the Close call below runs
        ' only after that.
        myForm.ShowDialog()

        myForm.Close()

    End Sub

End Class
