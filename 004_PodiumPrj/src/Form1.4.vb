' Fills two reports from the TabPodiums array and shows each one in turn in a modal Form2 viewer.
' Entries 0 to 39 go into rept1 and entries 40 to 79 go into rept2, each with the same slot
' numbers passed to MetChDansItem. Each run of five entries is one group: a first entry with no
' label, then four places, and each non-blank place gets its own rank label in a separate slot.
' The class field idx is advanced entry by entry and drives every bounds guard, so it must be 0 on
' entry for the guards to line up with the fixed indices. Because ShowDialog blocks, rept2 is
' filled and shown only after the first viewer is closed.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '============================================================
    Private Sub idxInfà80()

        ' Every guard here compares the shared counter idx with the array's upper bound, not the
        ' fixed index being read; the two match only when idx is 0 on entry, and then
        ' TabPodiums(0) is read only if the array has at least one element. Entry 0, like entries
        ' 5, 10, 15 up to 35, opens a group of five and is written to a value slot (2 here) with
        ' no rank label.
        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(0), 2, rept1)
        End If
        ' The increment is outside the If, so idx keeps pace with the fixed index even after the
        ' array runs out; once idx is past UBound, every later guard in this first half fails,
        ' because idx only grows.
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then                        ' 1 Rg 1'  1     ''''
            ' Rank labels go to slots 42 to 73, apart from the value slots 2 to 41. A label is
            ' written only when the entry is non-blank after Trim, so an empty place gets no "1 -"
            ' in front of it.
            If Trim(TabPodiums(1)) <> "" Then MetChDansItem("1 -", 42, rept1)    ' 1 Rg 1'  1     ''''
            ' The value slot is written whether or not the entry is blank; only the label depends
            ' on the content.
            MetChDansItem(TabPodiums(1), 3, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then                        ' 2 Rg 1'  2     ''''
            If Trim(TabPodiums(2)) <> "" Then MetChDansItem("2 -", 43, rept1)    ' 2 Rg 1'  2     ''''
            MetChDansItem(TabPodiums(2), 4, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then                        ' 3 Rg 1'  3      ''''
            ' Each group's four places take the labels "1 -", "2 -", "3 -" and "3 -", so the
            ' fourth place is a second third place, and here it gets the same text as the one
            ' before it.
            If Trim(TabPodiums(3)) <> "" Then MetChDansItem("3 -", 44, rept1)    ' 3 Rg 1'  3     ''''
            MetChDansItem(TabPodiums(3), 5, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then               ' 3 Rg 1'  3             ''''
            If Trim(TabPodiums(4)) <> "" Then MetChDansItem("3 -", 45, rept1)    ' 3 Rg 1'  3     ''''
            MetChDansItem(TabPodiums(4), 6, rept1)
        End If
        idx = idx + 1


        ' For group g (0 to 7) and position p (0 for the opening entry, 1 to 4 for places), the
        ' value slot is 2 + 5g + p and the label slot is 42 + 4g + p - 1. For example,
        ' TabPodiums(6) has g = 1 and p = 1, so its value goes to slot 8 and its label to slot 46,
        ' as the next block writes.
        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(5), 7, rept1)
        End If
        idx = idx + 1                                            ' 1 Rg 2'  5     ''''

        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(6)) <> "" Then MetChDansItem("1 -", 46, rept1)    ' 1 Rg 2'  5     ''''
            MetChDansItem(TabPodiums(6), 8, rept1)
        End If
        idx = idx + 1                                            ' 1 Rg 2'  5     ''''

        If idx <= UBound(TabPodiums) Then                        ' 2 Rg 2'  6     ''''
            If Trim(TabPodiums(7)) <> "" Then MetChDansItem("2 -", 47, rept1)    ' 2 Rg 2'  6     ''''
            MetChDansItem(TabPodiums(7), 9, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then                        ' 3 Rg 2'  7      ''''
            If Trim(TabPodiums(8)) <> "" Then MetChDansItem("3 -", 48, rept1)    ' 3 Rg 2'  7      ''''
            MetChDansItem(TabPodiums(8), 10, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(9)) <> "" Then MetChDansItem("3 -", 49, rept1)   ' 3 Rg 2'  7      ''''
            MetChDansItem(TabPodiums(9), 11, rept1)
        End If
        idx = idx + 1

        ' TabPodiums(10) opens group 2: value slot 2 + 10 = 12 with no label. Its places 11 to 14
        ' use value slots 13 to 16 and labels 50 to 53.
        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(10), 12, rept1)            ' 1 Rg 1'  1     ''''
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(11)) <> "" Then MetChDansItem("1 -", 50, rept1)    ' 1 Rg 3'  9     ''''
            MetChDansItem(TabPodiums(11), 13, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then                        ' 2 Rg 3' 10     ''''
            If Trim(TabPodiums(12)) <> "" Then MetChDansItem("2 -", 51, rept1)    ' 2 Rg 3' 10     ''''
            MetChDansItem(TabPodiums(12), 14, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then                        ' 3 Rg 3' 11      ''''
            If Trim(TabPodiums(13)) <> "" Then MetChDansItem("3 -", 52, rept1)   ' 3 Rg 3' 11     ''''
            MetChDansItem(TabPodiums(13), 15, rept1)
        End If
        idx = idx + 1
        If idx <= UBound(TabPodiums) Then                        ' 3 Rg 3' 11      ''''

            If Trim(TabPodiums(14)) <> "" Then MetChDansItem("3 -", 53, rept1)   ' 3 Rg 3' 11     ''''
            MetChDansItem(TabPodiums(14), 16, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(15), 17, rept1)            ' 1 Rg 1'  1     ''''
        End If
        idx = idx + 1

        ' Group 3 covers entries 15 to 19. Places 16 to 19 take value slots 18 to 21 and labels 54
        ' to 57, which is 42 + 4*3 up to 42 + 4*3 + 3.
        If idx <= UBound(TabPodiums) Then                        ' 1 Rg 4' 13     ''''
            If Trim(TabPodiums(16)) <> "" Then MetChDansItem("1 -", 54, rept1)    ' 1 Rg 4' 13     ''''
            MetChDansItem(TabPodiums(16), 18, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then                       ' 2 Rg 4' 14     ''''
            If Trim(TabPodiums(17)) <> "" Then MetChDansItem("2 -", 55, rept1)    ' 2 Rg 4' 14     ''''
            MetChDansItem(TabPodiums(17), 19, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(18)) <> "" Then MetChDansItem("3 -", 56, rept1)   ' 3 Rg4  15     ''''
            MetChDansItem(TabPodiums(18), 20, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(19)) <> "" Then MetChDansItem("3 -", 57, rept1)   ' 3 Rg 4 15     ''''
            MetChDansItem(TabPodiums(19), 21, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(20), 22, rept1)            ' 1 Rg 1'  1     ''''
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then                       ' 1 Rg 4' 17     ''''
            If Trim(TabPodiums(21)) <> "" Then MetChDansItem("1 -", 58, rept1)    ' 1 Rg 5' 17     ''''
            MetChDansItem(TabPodiums(21), 23, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then                       ' 2 Rg 4' 18     ''''
            If Trim(TabPodiums(22)) <> "" Then MetChDansItem("2 -", 59, rept1)    ' 2 Rg 4' 18     ''''
            MetChDansItem(TabPodiums(22), 24, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(23)) <> "" Then MetChDansItem("3 -", 60, rept1)   ' 3 Rg4  15     ''''
            MetChDansItem(TabPodiums(23), 25, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(24)) <> "" Then MetChDansItem("3 -", 61, rept1)   ' 3 Rg 4 15     ''''
            MetChDansItem(TabPodiums(24), 26, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(25), 27, rept1)            ' 1 Rg 1'  1     ''''
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then                       ' 1 Rg 4' 17     ''''
            If Trim(TabPodiums(26)) <> "" Then MetChDansItem("1 -", 62, rept1)    ' 1 Rg 5' 17     ''''
            MetChDansItem(TabPodiums(26), 28, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then                       ' 2 Rg 4' 18     ''''
            If Trim(TabPodiums(27)) <> "" Then MetChDansItem("2 -", 63, rept1)    ' 2 Rg 4' 18     ''''
            MetChDansItem(TabPodiums(27), 29, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(28)) <> "" Then MetChDansItem("3 -", 64, rept1)   ' 3 Rg4  15     ''''
            MetChDansItem(TabPodiums(28), 30, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(29)) <> "" Then MetChDansItem("3 -", 65, rept1)   ' 3 Rg 4 15     ''''
            MetChDansItem(TabPodiums(29), 31, rept1)
        End If
        idx = idx + 1

        ' TabPodiums(30) opens group 6 in slot 32. Its places 31 to 34 use labels 66 to 69.
        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(30), 32, rept1)            ' 1 Rg 1'  1     ''''
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then                       ' 1 Rg 4' 17     ''''
            If Trim(TabPodiums(31)) <> "" Then MetChDansItem("1 -", 66, rept1)    ' 1 Rg 5' 17     ''''
            MetChDansItem(TabPodiums(31), 33, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then                       ' 2 Rg 4' 18     ''''
            If Trim(TabPodiums(32)) <> "" Then MetChDansItem("2 -", 67, rept1)    ' 2 Rg 4' 18     ''''
            MetChDansItem(TabPodiums(32), 34, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(33)) <> "" Then MetChDansItem("3 -", 68, rept1)   ' 3 Rg4  15     ''''
            MetChDansItem(TabPodiums(33), 35, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(34)) <> "" Then MetChDansItem("3 -", 69, rept1)   ' 3 Rg 4 15     ''''
            MetChDansItem(TabPodiums(34), 36, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(35), 37, rept1)            ' 1 Rg 1'  1     ''''
        End If
        idx = idx + 1

        ' The last group of the first report: places 36 to 39 take value slots 38 to 41 and labels
        ' 70 to 73, the top of both ranges.
        If idx <= UBound(TabPodiums) Then                       ' 1 Rg 6' 21     ''''
            If Trim(TabPodiums(36)) <> "" Then MetChDansItem("1 -", 70, rept1)    ' 1 Rg 7' 21     ''''
            MetChDansItem(TabPodiums(36), 38, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then                       ' 2 Rg 6' 22     ''''
            If Trim(TabPodiums(37)) <> "" Then MetChDansItem("2 -", 71, rept1)    ' 2 Rg 6' 22     ''''
            MetChDansItem(TabPodiums(37), 39, rept1)
        End If
        idx = idx + 1

        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(38)) <> "" Then MetChDansItem("3 -", 72, rept1)   ' 3  23     ''''
            MetChDansItem(TabPodiums(38), 40, rept1)
        End If
        idx = idx + 1

        ' This last block has no increment after it, so when idx starts at 0 it ends this half at
        ' 39, one below the next index read, 40. The strict "<" guards of the second half depend
        ' on that offset.
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(39)) <> "" Then MetChDansItem("3 -", 73, rept1)   ' 3  24     ''''
            MetChDansItem(TabPodiums(39), 41, rept1)
        End If
        '''    Fin boucle ra



        MetChDansItem(Titre, 0, rept1)                          ' Titre 
        ' The title, second title and date are written only after the forty entries, to slots 0,
        ' 74 and 1. Slot 74 lies just past the label range 42 to 73, and slot 1 just before the
        ' first value slot.
        MetChDansItem(Titre1, 74, rept1)
        MetChDansItem(dateCompét, 1, rept1)                            ' date Heure 


        'creat a new form to view the report
        Dim frm As New Form2
        ' ReportSource is assigned before ShowDialog, so the viewer opens on rept1 as already
        ' filled above.
        frm.CrystalReportViewer1.ReportSource = rept1
        ' ShowDialog does not return until the user closes the window, so nothing below runs,
        ' including the filling of rept2, until the first report is dismissed.
        frm.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so Dispose is called
        ' explicitly once the dialog has returned.
        frm.Close()
        frm.Dispose()
        '''''''''''''''''''''''''' Fin rapport 1 ''''''''''''''''''
        MetChDansItem(Titre, 0, rept2)
        MetChDansItem(Titre2, 74, rept2)
        MetChDansItem(dateCompét, 1, rept2)
        ' The guards here use a strict "<" because idx is one below the index being read; with idx
        ' = 39, the check "39 < UBound" means UBound >= 40, so TabPodiums(40) exists.
        If idx < UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(40), 2, rept2)            ' 1 Rg 2  1     ''''
        End If
        ' The increment for a group's opening entry stays outside the If, as in the first half.
        idx = idx + 1

        If idx < UBound(TabPodiums) Then
            If Trim(TabPodiums(41)) <> "" Then MetChDansItem("1 -", 42, rept2)    ' 1 Rg 2 21 idx =42     ''''
            MetChDansItem(TabPodiums(41), 3, rept2)
            ' In this half the increment for each place sits inside the If, so a failed guard
            ' leaves idx unchanged and only the unconditional increments of the opening entries
            ' still move it. Example with UBound = 42: reading TabPodiums(42) raises idx to 42,
            ' the guards for 43 and 44 fail, the guard for 45 fails but the line after it raises
            ' idx to 43, and every later guard fails because idx never shrinks.
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then                        ' 2 Rg 2' 22     ''''
            If Trim(TabPodiums(42)) <> "" Then MetChDansItem("2 -", 43, rept2)    ' 2 Rg 2' 22     ''''
            MetChDansItem(TabPodiums(42), 4, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then                        ' 3 Rg 2'  7      ''''
            If Trim(TabPodiums(43)) <> "" Then MetChDansItem("3 -", 44, rept2)    ' 3 Rg 2'  23      ''''
            MetChDansItem(TabPodiums(43), 5, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then
            If Trim(TabPodiums(44)) <> "" Then MetChDansItem("3 -", 45, rept2)   ' 3 Rg 2'  24      ''''
            MetChDansItem(TabPodiums(44), 6, rept2)
            idx = idx + 1
        End If
        ' TabPodiums(45) opens group 1 of the second report: value slot 45 - 38 = 7, no label.
        If idx < UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(45), 7, rept2)            ' 1 Rg 1'  1     ''''
        End If
        idx = idx + 1


        ' Entry 46 gets value slot 8 and label slot 46. The label slot happens to equal the index
        ' here only because 42 + 4*1 = 46.
        If idx < UBound(TabPodiums) Then                        ' 1 Rg 3' 19     ''''
            If Trim(TabPodiums(46)) <> "" Then MetChDansItem("1 -", 46, rept2)    ' 1 Rg 3' 19     ''''
            MetChDansItem(TabPodiums(46), 8, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then                        ' 2 Rg 3' 20     ''''
            If Trim(TabPodiums(47)) <> "" Then MetChDansItem("2 -", 47, rept2)    ' 2 Rg 3' 20     ''''
            MetChDansItem(TabPodiums(47), 9, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then                        ' 3 Rg 2'  7      ''''
            If Trim(TabPodiums(48)) <> "" Then MetChDansItem("3 -", 48, rept2)    ' 3 Rg2'  25      ''''
            MetChDansItem(TabPodiums(48), 10, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then
            If Trim(TabPodiums(49)) <> "" Then MetChDansItem("3 -", 49, rept2)   ' 3 Rg 2'  26      ''''
            MetChDansItem(TabPodiums(49), 11, rept2)
            idx = idx + 1
        End If
        ' TabPodiums(50) opens group 2 in slot 12. Its places 51 to 54 take value slots 13 to 16
        ' and labels 50 to 53.
        If idx < UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(50), 12, rept2)            ' 1 Rg 1'  1     ''''
        End If
        idx = idx + 1


        If idx < UBound(TabPodiums) Then                        ' 1 Rg 3' 19     ''''
            If Trim(TabPodiums(51)) <> "" Then MetChDansItem("1 -", 50, rept2)    ' 1 Rg 4' 27     ''''
            MetChDansItem(TabPodiums(51), 13, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then                        ' 2 Rg 3' 20     ''''
            If Trim(TabPodiums(52)) <> "" Then MetChDansItem("2 -", 51, rept2)    ' 2 Rg 4' 28    ''''
            MetChDansItem(TabPodiums(52), 14, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then                        ' 3 Rg 2'  7      ''''
            If Trim(TabPodiums(53)) <> "" Then MetChDansItem("3 -", 52, rept2)    ' 3 Rg 4'  29      ''''
            MetChDansItem(TabPodiums(53), 15, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then
            If Trim(TabPodiums(54)) <> "" Then MetChDansItem("3 -", 53, rept2)   ' 3 Rg 2'  30      ''''
            MetChDansItem(TabPodiums(54), 16, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(55), 17, rept2)             ' 1 Rg 1'  1     ''''
        End If
        idx = idx + 1


        ' Group 3 places 56 to 59 map to value slots 18 to 21 and labels 54 to 57, the same slots
        ' that entries 16 to 19 used in rept1.
        If idx < UBound(TabPodiums) Then                        ' 1 Rg 1' 31     ''''
            If Trim(TabPodiums(56)) <> "" Then MetChDansItem("1 -", 54, rept2)    ' 1 Rg 5' 31     ''''
            MetChDansItem(TabPodiums(56), 18, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then                        ' 2 Rg 1' 32     ''''
            If Trim(TabPodiums(57)) <> "" Then MetChDansItem("2 -", 55, rept2)    ' 2 Rg 5' 32     ''''
            MetChDansItem(TabPodiums(57), 19, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then                        ' 3 Rg 2'  7      ''''
            If Trim(TabPodiums(58)) <> "" Then MetChDansItem("3 -", 56, rept2)    ' 3 Rg 5'  33      ''''
            MetChDansItem(TabPodiums(58), 20, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then
            If Trim(TabPodiums(59)) <> "" Then MetChDansItem("3 -", 57, rept2)   ' 3 Rg 2'  34      ''''
            MetChDansItem(TabPodiums(59), 21, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(60), 22, rept2)             ' 1 Rg 1'  1     ''''
        End If
        idx = idx + 1
        ' Group 4 places 61 to 64 map to value slots 23 to 26 and labels 58 to 61.
        If idx < UBound(TabPodiums) Then                        ' 1 Rg 1' 31     ''''
            If Trim(TabPodiums(61)) <> "" Then MetChDansItem("1 -", 58, rept2)    ' 1 Rg 6' 35     ''''
            MetChDansItem(TabPodiums(61), 23, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then                        ' 2 Rg 1' 32     ''''
            If Trim(TabPodiums(62)) <> "" Then MetChDansItem("2 -", 59, rept2)    ' 2 Rg 6' 36    ''''
            MetChDansItem(TabPodiums(62), 24, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then                        ' 3 Rg 2'  7      ''''
            If Trim(TabPodiums(63)) <> "" Then MetChDansItem("3 -", 60, rept2)    ' 3 Rg 6'  37      ''''
            MetChDansItem(TabPodiums(63), 25, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then
            If Trim(TabPodiums(64)) <> "" Then MetChDansItem("3 -", 61, rept2)   ' 3 Rg 2'  38      ''''
            MetChDansItem(TabPodiums(64), 26, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(65), 27, rept2)             ' 1 Rg 1'  1     ''''
        End If
        idx = idx + 1

        ' Group 5 places 66 to 69 map to value slots 28 to 31 and labels 62 to 65.
        If idx < UBound(TabPodiums) Then                        ' 1 Rg 1' 31     ''''
            If Trim(TabPodiums(66)) <> "" Then MetChDansItem("1 -", 62, rept2)    ' 1 Rg 7' 40     ''''
            MetChDansItem(TabPodiums(66), 28, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then                        ' 2 Rg 1' 32     ''''
            If Trim(TabPodiums(67)) <> "" Then MetChDansItem("2 -", 63, rept2)    ' 2 Rg 7' 41    ''''
            MetChDansItem(TabPodiums(67), 29, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then                        ' 3 Rg 2'  7      ''''
            If Trim(TabPodiums(68)) <> "" Then MetChDansItem("3 -", 64, rept2)    ' 3 Rg 7'  42      ''''
            MetChDansItem(TabPodiums(68), 30, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then
            If Trim(TabPodiums(69)) <> "" Then MetChDansItem("3 -", 65, rept2)   ' 3 Rg 2'  43      ''''
            MetChDansItem(TabPodiums(69), 31, rept2)
            idx = idx + 1
        End If

        ' TabPodiums(70) opens group 6 in value slot 32.
        If idx < UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(70), 32, rept2)             ' 1 Rg 1'  1     ''''
        End If
        idx = idx + 1
        If idx < UBound(TabPodiums) Then                        ' 1 Rg 1' 31     ''''
            If Trim(TabPodiums(71)) <> "" Then MetChDansItem("1 -", 66, rept2)    ' 1 Rg 7' 44     ''''
            MetChDansItem(TabPodiums(71), 33, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then                        ' 2 Rg 1' 32     ''''
            If Trim(TabPodiums(72)) <> "" Then MetChDansItem("2 -", 67, rept2)    ' 2 Rg 7' 45    ''''
            MetChDansItem(TabPodiums(72), 34, rept2)

            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then                        ' 3 Rg 2'  7      ''''
            If Trim(TabPodiums(73)) <> "" Then MetChDansItem("3 -", 68, rept2)    ' 3 Rg 7'  46      ''''
            MetChDansItem(TabPodiums(73), 35, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then
            If Trim(TabPodiums(74)) <> "" Then MetChDansItem("3 -", 69, rept2)   ' 3 Rg 2'  47   ''''
            MetChDansItem(TabPodiums(74), 36, rept2)
            idx = idx + 1
        End If

        If idx < UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(75), 37, rept2)
        End If
        idx = idx + 1
        ' The last group's places, 76 to 79, take value slots 38 to 41 and labels 70 to 73, the
        ' same slots as the last group of rept1, so both reports share one layout.
        If idx < UBound(TabPodiums) Then
            If Trim(TabPodiums(76)) <> "" Then MetChDansItem("1 -", 70, rept2)
            MetChDansItem(TabPodiums(76), 38, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then
            If Trim(TabPodiums(77)) <> "" Then MetChDansItem("2 -", 71, rept2)
            MetChDansItem(TabPodiums(77), 39, rept2)
            idx = idx + 1
        End If
        If idx < UBound(TabPodiums) Then
            If Trim(TabPodiums(78)) <> "" Then MetChDansItem("3 -", 72, rept2)
            MetChDansItem(TabPodiums(78), 40, rept2)
            idx = idx + 1
        End If
        ' Entry 79 is the highest index read. With idx at 78, the guard requires UBound >= 79, and
        ' any elements past 79 are never used by this method.
        If idx < UBound(TabPodiums) Then
            If Trim(TabPodiums(79)) <> "" Then MetChDansItem("3 -", 73, rept2)
            MetChDansItem(TabPodiums(79), 41, rept2)
            idx = idx + 1
        End If
        '''    Fin boucle ra

        Dim frm2 As New Form2
        ' The second viewer repeats the pattern of the first: source assigned, a modal wait, then
        ' Close and Dispose. The method returns only after this dialog has been dismissed.
        frm2.CrystalReportViewer1.ReportSource = rept2
        frm2.ShowDialog()
        frm2.Close()
        frm2.Dispose()

    End Sub
    '============================================================
End Class
