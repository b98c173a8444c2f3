Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies TabPodiums into rept3 in groups of five slots per event. Slot 5g is the event name
    ''' and slots 5g+1 to 5g+4 are its places. For groups g below 8, the event goes to item 2+5g,
    ''' the names to items 3+5g to 6+5g and the rank labels to items 42+4g to 45+4g. For g = 3
    ''' (slots 15 to 19) that gives item 17, names at 18 to 21 and labels at 54 to 57.
    ''' </summary>
    Private Sub idxInfà65()

        ' With an empty array UBound is -1, so this guard and every later one fail and only the
        ' title and date reach the report.
        If idx <= UBound(TabPodiums) Then
            ' The read uses the fixed index 0, not idx, and idx only decides whether the read
            ' happens. The guards therefore line up with the slots only when idx is 0 on entry,
            ' and this method never resets it. If idx enters as 3 and UBound is 2, slot 0 exists
            ' but is skipped, because the test is 3 <= 2.
            ModReports.MetChDansItem(TabPodiums(0), 2, rept3)
        End If
        ' Event-name steps advance idx even when their guard fails. Place steps advance it only
        ' when their guard passes. Once a guard fails it stays failed, because idx only grows and
        ' the bound is fixed, so the extra increments only push idx further past the end. For
        ' example, with UBound 12, slots 0 to 12 are written: events at items 2, 7 and 12, names
        ' at items 3 to 14. Every later step is skipped.
        idx += 1

        ' The 65 cap keeps reads inside slots 0 to 64 even when the array is longer. VB's And
        ' evaluates both sides, which does no harm here because both are plain integer
        ' comparisons.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            ' A rank label is written only when the name is non-blank after trimming, so an
            ' unfilled place gets no label. The name item itself is always written, blank or not.
            If Trim(TabPodiums(1)) <> "" Then
                ModReports.MetChDansItem("1 -", 42, rept3)
            End If
            ' For group 0, place 1, the name goes to item 3 (3 + 5 x 0) and its label went just
            ' above to item 42 (42 + 4 x 0).
            ModReports.MetChDansItem(TabPodiums(1), 3, rept3)
            ' This increment sits inside the guard, so it runs only when a slot was written, and
            ' that is what makes the next guard test slot 2. With UBound 1, idx becomes 2 here and
            ' the slot-2 guard fails, because 2 > 1.
            idx += 1
        End If

        ' Each place step hard-codes three numbers that must stay in step: the slot read, the name
        ' item and the label item. For slot 2 these are name item 4 and label item 43. Editing one
        ' of them alone shifts a name or label into another event's cell.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            ' Trim returns an empty string for Nothing, so a Nothing slot gets no label, just like
            ' an empty or all-space one.
            If Trim(TabPodiums(2)) <> "" Then
                ModReports.MetChDansItem("2 -", 43, rept3)
            End If
            ' Trim is used only for the label test, so the name goes to the item as stored,
            ' leading and trailing spaces included.
            ModReports.MetChDansItem(TabPodiums(2), 4, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(3)) <> "" Then
                ModReports.MetChDansItem("3 -", 44, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(3), 5, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(4)) <> "" Then
                ' Each event has two third places, and both get the label "3 -".
                ModReports.MetChDansItem("3 -", 45, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(4), 6, rept3)
            idx += 1
        End If

        ' Group 1 starts here. Slot 5 goes to item 7, which is 2 + 5 x 1. Unlike the slot-0 step,
        ' this event step also carries the 65 cap.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            ModReports.MetChDansItem(TabPodiums(5), 7, rept3)
        End If
        ' This increment is outside the guard, so idx reaches 6 even when slot 5 was absent. The
        ' next guard then tests 6 against UBound, and it can only fail again.
        idx += 1

        ' Group 1 labels start at 46, which is 42 + 4 x 1. Label items advance by four per group
        ' while name items advance by five, and the label range 42 to 73 starts just after item
        ' 41, the last name item of this block.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(6)) <> "" Then
                ModReports.MetChDansItem("1 -", 46, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(6), 8, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(7)) <> "" Then
                ModReports.MetChDansItem("2 -", 47, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(7), 9, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(8)) <> "" Then
                ModReports.MetChDansItem("3 -", 48, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(8), 10, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(9)) <> "" Then
                ModReports.MetChDansItem("3 -", 49, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(9), 11, rept3)
            idx += 1
        End If

        ' Slot 10 starts group 2: the event goes to item 12, names to 13 to 16 and labels to 50 to
        ' 53.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            ModReports.MetChDansItem(TabPodiums(10), 12, rept3)
        End If
        idx += 1

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(11)) <> "" Then
                ModReports.MetChDansItem("1 -", 50, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(11), 13, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(12)) <> "" Then
                ModReports.MetChDansItem("2 -", 51, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(12), 14, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(13)) <> "" Then
                ModReports.MetChDansItem("3 -", 52, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(13), 15, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(14)) <> "" Then
                ModReports.MetChDansItem("3 -", 53, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(14), 16, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            ModReports.MetChDansItem(TabPodiums(15), 17, rept3)
        End If
        idx += 1

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(16)) <> "" Then
                ModReports.MetChDansItem("1 -", 54, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(16), 18, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(17)) <> "" Then
                ModReports.MetChDansItem("2 -", 55, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(17), 19, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(18)) <> "" Then
                ModReports.MetChDansItem("3 -", 56, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(18), 20, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(19)) <> "" Then
                ModReports.MetChDansItem("3 -", 57, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(19), 21, rept3)
            idx += 1
        End If

        ' Slot 20 starts group 4: the event goes to item 22, names to 23 to 26 and labels to 58 to
        ' 61.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            ModReports.MetChDansItem(TabPodiums(20), 22, rept3)
        End If
        idx += 1

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(21)) <> "" Then
                ModReports.MetChDansItem("1 -", 58, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(21), 23, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(22)) <> "" Then
                ModReports.MetChDansItem("2 -", 59, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(22), 24, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(23)) <> "" Then
                ModReports.MetChDansItem("3 -", 60, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(23), 25, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(24)) <> "" Then
                ModReports.MetChDansItem("3 -", 61, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(24), 26, rept3)
            idx += 1
        End If

        ' Slot 25 starts group 5: the event goes to item 27, names to 28 to 31 and labels to 62 to
        ' 65.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            ModReports.MetChDansItem(TabPodiums(25), 27, rept3)
        End If
        idx += 1

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(26)) <> "" Then
                ModReports.MetChDansItem("1 -", 62, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(26), 28, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(27)) <> "" Then
                ModReports.MetChDansItem("2 -", 63, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(27), 29, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(28)) <> "" Then
                ModReports.MetChDansItem("3 -", 64, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(28), 30, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(29)) <> "" Then
                ModReports.MetChDansItem("3 -", 65, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(29), 31, rept3)
            idx += 1
        End If

        ' Slot 30 starts group 6: the event goes to item 32, names to 33 to 36 and labels to 66 to
        ' 69.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            ModReports.MetChDansItem(TabPodiums(30), 32, rept3)
        End If
        idx += 1

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(31)) <> "" Then
                ModReports.MetChDansItem("1 -", 66, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(31), 33, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(32)) <> "" Then
                ModReports.MetChDansItem("2 -", 67, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(32), 34, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(33)) <> "" Then
                ModReports.MetChDansItem("3 -", 68, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(33), 35, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(34)) <> "" Then
                ModReports.MetChDansItem("3 -", 69, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(34), 36, rept3)
            idx += 1
        End If

        ' Slot 35 starts group 7, the last group of the first block: the event goes to item 37,
        ' names to 38 to 41 and labels to 70 to 73.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            ModReports.MetChDansItem(TabPodiums(35), 37, rept3)
        End If
        idx += 1

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(36)) <> "" Then
                ModReports.MetChDansItem("1 -", 70, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(36), 38, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(37)) <> "" Then
                ModReports.MetChDansItem("2 -", 71, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(37), 39, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(38)) <> "" Then
                ModReports.MetChDansItem("3 -", 72, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(38), 40, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(39)) <> "" Then
                ModReports.MetChDansItem("3 -", 73, rept3)
            End If
            ' Slot 39 closes the first block. Name item 41 and label item 73 are the highest items
            ' that block uses, and this method writes nothing to item 74.
            ModReports.MetChDansItem(TabPodiums(39), 41, rept3)
            idx += 1
        End If
        ' From slot 40 the item numbers jump to a second block. Event headers go to 75, 80, ...
        ' 95, names to 76 through 99 and rank labels to 100 through 119. They do not continue on
        ' from items 41 and 73.
        If idx <= UBound(TabPodiums) Then
            ' Like the slot-0 step, this guard has no 65 cap. Starting from 0, idx is at most 40
            ' here, because only forty earlier steps can have incremented it, so a cap would not
            ' change the outcome.
            ModReports.MetChDansItem(TabPodiums(40), 75, rept3)
        End If
        idx += 1

        ' In the second block, for groups g = 8 to 12, the event goes to item 75 + 5(g - 8), names
        ' to items 76 + 5(g - 8) to 79 + 5(g - 8), and labels to items 100 + 4(g - 8) to 103 + 4(g
        ' - 8). For g = 8 that gives event 75, names 76 to 79 and labels 100 to 103.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(41)) <> "" Then
                ModReports.MetChDansItem("1 -", 100, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(41), 76, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(42)) <> "" Then
                ModReports.MetChDansItem("2 -", 101, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(42), 77, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(43)) <> "" Then
                ModReports.MetChDansItem("3 -", 102, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(43), 78, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(44)) <> "" Then
                ModReports.MetChDansItem("3 -", 103, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(44), 79, rept3)
            idx += 1
        End If
        ' Slot 45 starts group 9: the event goes to item 80, names to 81 to 84 and labels to 104
        ' to 107.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            ModReports.MetChDansItem(TabPodiums(45), 80, rept3)
        End If
        idx += 1

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(46)) <> "" Then
                ModReports.MetChDansItem("1 -", 104, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(46), 81, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(47)) <> "" Then
                ModReports.MetChDansItem("2 -", 105, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(47), 82, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(48)) <> "" Then
                ModReports.MetChDansItem("3 -", 106, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(48), 83, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(49)) <> "" Then
                ModReports.MetChDansItem("3 -", 107, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(49), 84, rept3)
            idx += 1
        End If

        ' Group 10 as a worked case, slots 50 to 54: the event goes to 75 + 5 x 2 = 85, names to
        ' 86 to 89, and labels to 100 + 4 x 2 = 108 through 111.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            ModReports.MetChDansItem(TabPodiums(50), 85, rept3)
        End If
        idx += 1

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(51)) <> "" Then
                ModReports.MetChDansItem("1 -", 108, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(51), 86, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(52)) <> "" Then
                ModReports.MetChDansItem("2 -", 109, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(52), 87, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(53)) <> "" Then
                ModReports.MetChDansItem("3 -", 110, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(53), 88, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(54)) <> "" Then
                ModReports.MetChDansItem("3 -", 111, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(54), 89, rept3)
            idx += 1
        End If

        ' Slot 55 starts group 11: the event goes to item 90, names to 91 to 94 and labels to 112
        ' to 115.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            ModReports.MetChDansItem(TabPodiums(55), 90, rept3)
        End If
        idx += 1

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(56)) <> "" Then
                ModReports.MetChDansItem("1 -", 112, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(56), 91, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(57)) <> "" Then
                ModReports.MetChDansItem("2 -", 113, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(57), 92, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(58)) <> "" Then
                ModReports.MetChDansItem("3 -", 114, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(58), 93, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(59)) <> "" Then
                ModReports.MetChDansItem("3 -", 115, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(59), 94, rept3)
            idx += 1
        End If

        ' Slot 60 starts group 12, the last group: the event goes to item 95, names to 96 to 99
        ' and labels to 116 to 119.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            ModReports.MetChDansItem(TabPodiums(60), 95, rept3)
        End If
        idx += 1

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(61)) <> "" Then
                ModReports.MetChDansItem("1 -", 116, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(61), 96, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(62)) <> "" Then
                ModReports.MetChDansItem("2 -", 117, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(62), 97, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(63)) <> "" Then
                ModReports.MetChDansItem("3 -", 118, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(63), 98, rept3)
            idx += 1
        End If
        ' Slot 64 is the last slot read. Together with the cap, this means no slot from 65 on ever
        ' reaches the report. With idx starting at 0, an array with UBound 70 fills the same items
        ' as one with UBound 64.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(64)) <> "" Then
                ModReports.MetChDansItem("3 -", 119, rept3)
            End If
            ModReports.MetChDansItem(TabPodiums(64), 99, rept3)
            ' The 13 event steps always increment idx, and each place step increments it only when
            ' it writes. The method therefore leaves idx at 13 plus the number of place slots
            ' written, counted from an entry value of 0. An empty array gives 13. UBound 12 gives
            ' 23, because it writes 10 places. A full 65 slots gives 65.
            idx += 1
        End If

        ' Title and date go into items 0 and 1 after all results, whether or not any slot was
        ' filled.
        ModReports.MetChDansItem(Titre, 0, rept3)
        ' Nothing in this method clears items that a short array leaves unwritten, so items beyond
        ' the last filled slot are not touched here.
        ModReports.MetChDansItem(dateCompét, 1, rept3)

        ' A new Form2 is created on every call, so each preview opens with its own viewer.
        Dim f2 As New Form2
        ' rept3 is a form field, so the viewer gets the same report object that all the
        ' MetChDansItem calls above wrote into. Every write is done before the report is attached
        ' to the viewer.
        f2.CrystalReportViewer1.ReportSource = rept3
        ' ShowDialog blocks until the preview window is closed, so rept3 stays the viewer's source
        ' for the whole time it is shown.
        f2.ShowDialog()
        ' ShowDialog has already returned here, so the user has closed the window, and Close runs
        ' on a form that is no longer on screen.
        f2.Close()

    End Sub

End Class
