' Drives the sheet of a four-row pool: each match label calls, with that match's number,
' RemetFeuilledeMatche_noPoule_noMatch_DansTampon for the current pool, LanceMatchPoule with
' Poule4AvanceText, and RangeDonDansTab4DRresults. Label134_Click ranks the rows, either by one
' composite sort key when b_Equipe is set or through CalcSP, and then calls SauvePanel and
' SauvegardeDuFichierChp. CalcSP totals victories and S per row, ranks the rows, settles ties
' through TabDécisionPouleDe4 and writes one name per place into TextBox85 to TextBox88. LabCalc
' reruns CalcSP alone, LabRGC swaps each score box's Text and Tag, and key presses close the form,
' toggle FormLoupe or call FusionAvecgPthFichCat or CopieVers.
Partial Public Class Form4spécial
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passed as-is to LanceMatchPoule by each match-label handler below; nothing else in this part
    ''' reads or writes it.
    ''' </summary>
    Protected Poule4AvanceText(,) As Integer

    ''' <summary>
    ''' TextBox85 to TextBox88 hold, for places 1 to 4, the name of the row given that place; after
    ''' either ranking path each one ends non-empty, with "nc" filling any place that no row took in
    ''' CalcSP.
    ''' </summary>
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox79 to TextBox82 hold the place digit of rows 1 to 4, in the same row order as
    ''' TextBox1 to TextBox4.
    ''' </summary>
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox73 to TextBox76 hold each row's S total; CalcSP briefly reuses them to hold the
    ''' victory-weighted key that Place reads.
    ''' </summary>
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox67 to TextBox70 hold each row's victory total.
    ''' </summary>
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Score boxes, three per row (37-39, 42-44, 47-49, 52-54), are searched for "FI" in CalcSP,
    ''' summed in the b_Equipe branch and swapped with their Tag by FlipPointsMil2Pts.
    ''' </summary>
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Victory boxes, three per row (7-9, 12-14, 17-19, 22-24), are added up in the b_Equipe branch
    ''' of Label134_Click.
    ''' </summary>
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox1 to TextBox4 hold the four row names, used as keys in TabDécisionPouleDe4 and copied
    ''' into the place boxes.
    ''' </summary>
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox


    ''' <summary>
    ''' Clicking this label runs exactly what Lab3_Click does.
    ''' </summary>
    Private Sub Label120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label120.Click
        Lab3_Click(sender, e)
    End Sub


    Private Sub Lab4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lab4.Click
        ' For match 4 the three calls run in this order, each given the same match number; Lab5
        ' and Lab6 repeat the pattern with 5 and 6, and Label121 to Label123 forward to them.
        RemetFeuilledeMatche_noPoule_noMatch_DansTampon(int_num_de_Poule_en_cours, 4)
        LanceMatchPoule(4, Me, Poule4AvanceText)
        RangeDonDansTab4DRresults(4)
    End Sub

    Private Sub Label121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label121.Click
        Lab4_Click(sender, e)
    End Sub

    Private Sub Lab5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lab5.Click
        RemetFeuilledeMatche_noPoule_noMatch_DansTampon(int_num_de_Poule_en_cours, 5)
        LanceMatchPoule(5, Me, Poule4AvanceText)
        RangeDonDansTab4DRresults(5)
    End Sub

    Private Sub Label122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label122.Click
        Lab5_Click(sender, e)
    End Sub

    Private Sub Lab6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lab6.Click
        RemetFeuilledeMatche_noPoule_noMatch_DansTampon(int_num_de_Poule_en_cours, 6)
        LanceMatchPoule(6, Me, Poule4AvanceText)
        RangeDonDansTab4DRresults(6)
    End Sub

    Private Sub Label123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label123.Click
        Lab6_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Ranks the four rows in two passes: Place first gives a place string from a victories-then-S
    ''' key, then TabDécisionPouleDe4 is sorted by victories, ties are settled by the match between
    ''' the tied rows, and the resulting places and names overwrite the first ones.
    ''' </summary>
    Private Sub CalcSP()
        'appelée par Label134_Click & LabCalc_Click
        TextBox73.Text = CalcS(Me, 3, 37, 38, 39, 40, 41, 0)
        TextBox74.Text = CalcS(Me, 3, 42, 43, 44, 45, 46, 0)
        TextBox75.Text = CalcS(Me, 3, 47, 48, 49, 50, 51, 0)
        TextBox76.Text = CalcS(Me, 3, 52, 53, 54, 55, 56, 0)
        TextBox67.Text = CalcS(Me, 3, 7, 8, 9, 10, 11, 0)
        TextBox68.Text = CalcS(Me, 3, 12, 13, 14, 15, 16, 0)
        TextBox69.Text = CalcS(Me, 3, 17, 18, 19, 20, 21, 0)
        TextBox70.Text = CalcS(Me, 3, 22, 23, 24, 25, 26, 0)

        Dim strPlace As String, strNoJoueur As String, strCtrlName As String, i As Integer

        '     -> Ici TextBoxes 67 à 70 contiennent les points VICTOIRE
        Dim strS73 As String = TextBox73.Text
        ' The key is victories × 10000 + S, so 2 victories with S 35 give 20035 and outrank 1
        ' victory with S 9999 (19999); an S of 10000 or more reaches into the victory digits. The
        ' plain S is kept in strS73 and restored once Place has read the key.
        TextBox73.Text = IntNz(TextBox67.Text) * 10000 + IntNz(strS73)
        Dim strS74 As String = TextBox74.Text
        TextBox74.Text = IntNz(TextBox68.Text) * 10000 + IntNz(strS74)
        Dim strS75 As String = TextBox75.Text
        TextBox75.Text = IntNz(TextBox69.Text) * 10000 + IntNz(strS75)
        Dim strS76 As String = TextBox76.Text
        TextBox76.Text = IntNz(TextBox70.Text) * 10000 + IntNz(strS76)


        'Calcul des places
        strPlace = Place(Me, 4, 73, 74, 75, 76, 77, 78)

        'remet les totaux de S
        TextBox73.Text = strS73
        TextBox74.Text = strS74
        TextBox75.Text = strS75
        TextBox76.Text = strS76

        'pour chaque joueur indiquer sa place
        TextBox79.Text = Mid(strPlace, 1, 1)
        ' Character i of strPlace is the place of row i; the loop turns that around and writes row
        ' i's name into the box for that place, so if two rows carry the same digit the later
        ' row's name stays.
        TextBox80.Text = Mid(strPlace, 2, 1)
        TextBox81.Text = Mid(strPlace, 3, 1)
        TextBox82.Text = Mid(strPlace, 4, 1)
        For i = 1 To 4
            strNoJoueur = Mid(strPlace, i, 1)
            strCtrlName = RenvoieCtrl(i, Me).Text
            Select Case strNoJoueur
                Case "1"
                    TextBox85.Text = strCtrlName
                Case "2"
                    TextBox86.Text = strCtrlName
                Case "3"
                    TextBox87.Text = strCtrlName
                Case "4"
                    TextBox88.Text = strCtrlName
            End Select
        Next

        'Pour réagir au Tri final Décroissant multicolonnes dans "TabDécisionPouleDe4"
        SauvePanel()
        ' On this 2-D array the full Length covers every cell in row-major order, that is all
        ' rows.
        Array.Clear(TabDécisionPouleDe4, 0, TabDécisionPouleDe4.Length)

        ' Each row gets its name, its victory total, a count of its score boxes containing "FI",
        ' and its S total. Str puts a space before non-negative numbers, so when the first and
        ' second boxes both match, the stored count is " 2", not "2".
        TabDécisionPouleDe4(0, 0) = TextBox1.Text
        TabDécisionPouleDe4(0, 1) = TextBox67.Text 'le tri se base sur TextBox7-TextBox8-TextBox9
        If InStr(TextBox37.Text, "FI") <> 0 Then
            TabDécisionPouleDe4(0, 2) = "1"
        End If
        If InStr(TextBox38.Text, "FI") <> 0 Then
            TabDécisionPouleDe4(0, 2) = Str(Val(TabDécisionPouleDe4(0, 2)) + 1)
        End If
        If InStr(TextBox39.Text, "FI") <> 0 Then
            TabDécisionPouleDe4(0, 2) = Str(Val(TabDécisionPouleDe4(0, 2)) + 1)
        End If
        TabDécisionPouleDe4(0, 3) = TextBox73.Text

        TabDécisionPouleDe4(1, 0) = TextBox2.Text
        TabDécisionPouleDe4(1, 1) = TextBox68.Text 'le tri se base sur TextBox12-TextBox13-TextBox14
        If InStr(TextBox42.Text, "FI") <> 0 Then
            TabDécisionPouleDe4(1, 2) = "1"
        End If
        If InStr(TextBox43.Text, "FI") <> 0 Then
            TabDécisionPouleDe4(1, 2) = Str(Val(TabDécisionPouleDe4(1, 2)) + 1)
        End If
        If InStr(TextBox44.Text, "FI") <> 0 Then
            TabDécisionPouleDe4(1, 2) = Str(Val(TabDécisionPouleDe4(1, 2)) + 1)
        End If
        TabDécisionPouleDe4(1, 3) = TextBox74.Text

        TabDécisionPouleDe4(2, 0) = TextBox3.Text
        TabDécisionPouleDe4(2, 1) = TextBox69.Text 'le tri se base sur TextBox17-TextBox18-TextBox19
        If InStr(TextBox47.Text, "FI") <> 0 Then
            TabDécisionPouleDe4(2, 2) = "1"
        End If
        If InStr(TextBox48.Text, "FI") <> 0 Then
            TabDécisionPouleDe4(2, 2) = Str(Val(TabDécisionPouleDe4(2, 2)) + 1)
        End If
        If InStr(TextBox49.Text, "FI") <> 0 Then
            TabDécisionPouleDe4(2, 2) = Str(Val(TabDécisionPouleDe4(2, 2)) + 1)
        End If
        TabDécisionPouleDe4(2, 3) = TextBox75.Text

        TabDécisionPouleDe4(3, 0) = TextBox4.Text
        TabDécisionPouleDe4(3, 1) = TextBox70.Text 'le tri se base sur TextBox22-TextBox23-TextBox24
        If InStr(TextBox52.Text, "FI") <> 0 Then
            TabDécisionPouleDe4(3, 2) = "1"
        End If
        If InStr(TextBox53.Text, "FI") <> 0 Then
            TabDécisionPouleDe4(3, 2) = Str(Val(TabDécisionPouleDe4(3, 2)) + 1)
        End If
        If InStr(TextBox54.Text, "FI") <> 0 Then
            TabDécisionPouleDe4(3, 2) = Str(Val(TabDécisionPouleDe4(3, 2)) + 1)
        End If
        TabDécisionPouleDe4(3, 3) = TextBox76.Text

        'trie le TabDecisionPoule()
        TrieTabDécisionPouleParNbDeVictoires(TabDécisionPouleDe4)
        'si nbVict égaux on considère le résultat du match entre les ex aequos
        Met1VictDePlusAuVainqDeMemeNiveau(TabDécisionPouleDe4)


        'bascule le classement de TabDécisionPoule dans les Label premiers ex aequos
        'et TextBox pour no pl ou abandon
        TextBox79.Text = chPlaceDuNom(TabDécisionPouleDe4, TextBox1.Text)
        ' strPlace is rebuilt from the sorted table with one trimmed place per row in row order,
        ' so character i again belongs to row i only while every place is a single character.
        strPlace = ""
        strPlace = strPlace & Trim(TextBox79.Text)
        TextBox80.Text = chPlaceDuNom(TabDécisionPouleDe4, TextBox2.Text)
        strPlace = strPlace & Trim(TextBox80.Text)
        TextBox81.Text = chPlaceDuNom(TabDécisionPouleDe4, TextBox3.Text)
        strPlace = strPlace & Trim(TextBox81.Text)
        TextBox82.Text = chPlaceDuNom(TabDécisionPouleDe4, TextBox4.Text)
        strPlace = strPlace & Trim(TextBox82.Text)
        ' After Met0auxDoublés a "0" at position i writes "nc" into control 84 + i when it is still
        ' empty, that is boxes 85 to 88 for i from 1 to 4.
        strPlace = Met0auxDoublés(strPlace)
        ' The place boxes are emptied before being refilled, so a place that no row took shows
        ' "nc" after the final loop instead of a name left over from the first pass.
        TextBox85.Text = ""
        TextBox86.Text = ""
        TextBox87.Text = ""
        TextBox88.Text = ""
        'Ex Aequo de Spécial Poule 2 à 4 avec toutes FI -> 0
        For i = 1 To 4
            strNoJoueur = Mid(strPlace, i, 1)
            strCtrlName = RenvoieCtrl(i, Me).Text
            Select Case strNoJoueur
                Case "0"
                    If Trim(RenvoieCtrl(84 + i, Me).Text) = "" Then RenvoieCtrl(84 + i, Me).Text = "nc"
                Case "1"
                    TextBox85.Text = SortieDePoule(strCtrlName)
                Case "2"
                    TextBox86.Text = SortieDePoule(strCtrlName)
                Case "3"
                    TextBox87.Text = SortieDePoule(strCtrlName)
                Case "4"
                    TextBox88.Text = SortieDePoule(strCtrlName)
            End Select
        Next

        ' Any place box that is still empty becomes "nc", so all four always end non-empty.
        For i = 85 To 88
            If Trim(RenvoieCtrl(i, Me).Text) = "" Then RenvoieCtrl(i, Me).Text = "nc"
        Next

    End Sub

    Private Sub Label134_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label134.Click

        'vérifie que Points totalisés au dessus

        Dim noJoueur_Maxi As Integer, noJoueur_ME As Integer, noJoueur_3E As Integer, noJoueur_Pet As Integer

        If b_Equipe Then 'PAS ICI N'est pas encore Spécial et de ce fait, n'est pas calculée par CalcSP !
            'Calcul du nbTot de Victoires
            TextBox67.Text = Val(TextBox7.Text) + Val(TextBox8.Text) + Val(TextBox9.Text)
            'Calcul des S totaux par ligne
            TextBox73.Text = Val(FormateLong(TextBox37.Text)) + Val(FormateLong(TextBox38.Text)) + Val(FormateLong(TextBox39.Text))

            TextBox68.Text = Val(TextBox12.Text) + Val(TextBox13.Text) + Val(TextBox14.Text)
            TextBox74.Text = Val(FormateLong(TextBox42.Text)) + Val(FormateLong(TextBox43.Text)) + Val(FormateLong(TextBox44.Text))

            TextBox69.Text = Val(TextBox17.Text) + Val(TextBox18.Text) + Val(TextBox19.Text)
            TextBox75.Text = Val(FormateLong(TextBox47.Text)) + Val(FormateLong(TextBox48.Text)) + Val(FormateLong(TextBox49.Text))

            TextBox70.Text = Val(TextBox22.Text) + Val(TextBox23.Text) + Val(TextBox24.Text)
            TextBox76.Text = Val(FormateLong(TextBox52.Text)) + Val(FormateLong(TextBox53.Text)) + Val(FormateLong(TextBox54.Text))

            Dim VicEtSetConcatEnNoJoueur(3) As Integer
            ' Key = (victories × 1000000 + S) × 10 + row index, so sorting the integers ranks by
            ' victories, then by S, and the last digit still names the row: 2 victories with S 345
            ' in row 2 give 20003452. With equal victories and S, the higher row index sorts last
            ' and so comes first after Reverse. CInt needs each key below 2147483648.
            VicEtSetConcatEnNoJoueur(0) = CInt((Val(TextBox67.Text) * 1000000 + Val(TextBox73.Text)) * 10)
            VicEtSetConcatEnNoJoueur(1) = CInt((Val(TextBox68.Text) * 1000000 + Val(TextBox74.Text)) * 10 + 1)
            VicEtSetConcatEnNoJoueur(2) = CInt((Val(TextBox69.Text) * 1000000 + Val(TextBox75.Text)) * 10 + 2)
            VicEtSetConcatEnNoJoueur(3) = CInt((Val(TextBox70.Text) * 1000000 + Val(TextBox76.Text)) * 10 + 3)
            ' Array.Sort orders ascending; Reverse then puts the best row at index 0.
            Array.Sort(VicEtSetConcatEnNoJoueur)
            Array.Reverse(VicEtSetConcatEnNoJoueur)
            'Calcul des places

            Dim strPlace(3) As String
            strPlace(0) = Complète_à_8_ou_6_cars_avec_des_0_devant(CStr(VicEtSetConcatEnNoJoueur(0)))
            strPlace(1) = Complète_à_8_ou_6_cars_avec_des_0_devant(CStr(VicEtSetConcatEnNoJoueur(1)))
            strPlace(2) = Complète_à_8_ou_6_cars_avec_des_0_devant(CStr(VicEtSetConcatEnNoJoueur(2)))
            strPlace(3) = Complète_à_8_ou_6_cars_avec_des_0_devant(CStr(VicEtSetConcatEnNoJoueur(3)))


            ' The last character of each string is read as the row index, 0 to 3, which indexes
            ' ctr and ctr2 directly.
            noJoueur_Maxi = CInt(Mid(strPlace(0), Len(strPlace(0))))
            noJoueur_ME = CInt(Mid(strPlace(1), Len(strPlace(1))))
            noJoueur_3E = CInt(Mid(strPlace(2), Len(strPlace(2))))
            noJoueur_Pet = CInt(Mid(strPlace(3), Len(strPlace(3))))

            Dim ctr(3) As Control
            ctr(0) = TextBox1
            ctr(1) = TextBox2
            ctr(2) = TextBox3
            ctr(3) = TextBox4

            Dim ctr2(3) As Control
            ctr2(0) = TextBox79
            ctr2(1) = TextBox80
            ctr2(2) = TextBox81
            ctr2(3) = TextBox82

            ' Each ranked row gets its place digit in its own box and its name in the box for that
            ' place.
            ctr2(noJoueur_Maxi).Text = "1"
            TextBox85.Text = ctr(noJoueur_Maxi).Text
            ctr2(noJoueur_ME).Text = "2"
            TextBox86.Text = ctr(noJoueur_ME).Text
            ctr2(noJoueur_3E).Text = "3"
            TextBox87.Text = ctr(noJoueur_3E).Text
            ctr2(noJoueur_Pet).Text = "4"
            TextBox88.Text = ctr(noJoueur_Pet).Text

        Else

            ' Outside team mode, Bascule_Mill_Points_dans_Frm runs first when
            ' isMil_dans_TextBox_de_Poules_spéciale returns True. CalcSP then runs twice in a row,
            ' so the second pass starts from everything the first pass wrote to the form.
            If isMil_dans_TextBox_de_Poules_spéciale(Me) Then Bascule_Mill_Points_dans_Frm(Me)

            CalcSP()
            CalcSP()


        End If

        ' Both branches reach these two saves after ranking.
        SauvePanel()

        SauvegardeDuFichierChp()

    End Sub

    Private Sub LabCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabCalc.Click

        ' Reranks once and skips the conversion check, the second pass and SauvegardeDuFichierChp
        ' that Label134_Click performs; CalcSP itself still calls SauvePanel.
        CalcSP()

    End Sub

    ''' <summary>
    ''' Swaps Text and Tag on each of the twelve score boxes: the old Text goes to Tag with "%"
    ''' appended, and the old Tag comes back as Text with every "%" removed. With Text "12" and Tag
    ''' "3%", one call gives Text "3" and Tag "12%", and a second call restores the start as long as
    ''' the texts contain no "%".
    ''' </summary>
    Private Sub FlipPointsMil2Pts()

        Dim strPoints As String

        strPoints = TextBox37.Tag
        TextBox37.Tag = TextBox37.Text & "%"
        TextBox37.Text = Replace(strPoints, "%", "")

        strPoints = TextBox38.Tag
        TextBox38.Tag = TextBox38.Text & "%"
        TextBox38.Text = Replace(strPoints, "%", "")

        strPoints = TextBox39.Tag
        TextBox39.Tag = TextBox39.Text & "%"
        TextBox39.Text = Replace(strPoints, "%", "")

        strPoints = TextBox42.Tag
        TextBox42.Tag = TextBox42.Text & "%"
        TextBox42.Text = Replace(strPoints, "%", "")

        strPoints = TextBox43.Tag
        TextBox43.Tag = TextBox43.Text & "%"
        TextBox43.Text = Replace(strPoints, "%", "")

        strPoints = TextBox44.Tag
        TextBox44.Tag = TextBox44.Text & "%"
        TextBox44.Text = Replace(strPoints, "%", "")

        strPoints = TextBox47.Tag
        TextBox47.Tag = TextBox47.Text & "%"
        TextBox47.Text = Replace(strPoints, "%", "")

        strPoints = TextBox48.Tag
        TextBox48.Tag = TextBox48.Text & "%"
        TextBox48.Text = Replace(strPoints, "%", "")

        strPoints = TextBox49.Tag
        TextBox49.Tag = TextBox49.Text & "%"
        TextBox49.Text = Replace(strPoints, "%", "")

        strPoints = TextBox52.Tag
        TextBox52.Tag = TextBox52.Text & "%"
        TextBox52.Text = Replace(strPoints, "%", "")

        strPoints = TextBox53.Tag
        TextBox53.Tag = TextBox53.Text & "%"
        TextBox53.Text = Replace(strPoints, "%", "")

        strPoints = TextBox54.Tag
        TextBox54.Tag = TextBox54.Text & "%"
        TextBox54.Text = Replace(strPoints, "%", "")


    End Sub


    Private Sub LabRGC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabRGC.Click

        ' Each click toggles the score boxes between the two value sets held in Text and Tag.
        FlipPointsMil2Pts()

    End Sub

    Private Sub ButRéseau_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButRéseau.Click

        ' Does nothing unless OuvertEnRéseau is set; otherwise it runs BoutNetW and then reruns
        ' this form's Load handler.
        If OuvertEnRéseau = False Then
            Exit Sub
        End If

        FrmTempPublic2.BoutNetW()

        Me.Form4spécial_Load(sender, e)

    End Sub

    Private Sub Form4spécial_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        Select Case e.KeyCode

            ' Escape and F9 are tested before the modifiers are, so Alt+Escape also closes the
            ' form.
            Case Keys.Escape
                Me.Close()
            Case Keys.F9
                'FormLoupe
                If frmloupe Is Nothing OrElse frmloupe.IsDisposed Then
                    frmloupe = New FormLoupe()
                    frmloupe.ShowDialog()
                    frmloupe.Dispose()
                Else
                    frmloupe.Close()
                    frmloupe.Dispose()
                End If
            Case Else

                ' e.Modifiers must equal Alt alone, so Ctrl+Alt+F or Shift+Alt+E do nothing here;
                ' Alt+F reruns the Load handler after FusionAvecgPthFichCat.
                If e.Modifiers = Keys.Alt Then
                    Select Case e.KeyCode
                        Case Keys.F
                            FusionAvecgPthFichCat()
                            Form4spécial_Load(sender, e)
                        Case Keys.E
                            CopieVers()
                    End Select
                End If
        End Select


    End Sub


    Private Sub LabClasAide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabClasAide.Click
        ' The help form is shown modally and disposed as soon as it closes.
        Dim frmClassAide As New FrmClass()
        frmClassAide.ShowDialog()
        frmClassAide.Dispose()
    End Sub


End Class
