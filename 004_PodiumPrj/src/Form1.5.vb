' Fills two Crystal Reports documents, rept3 and rept4, from the string array TabPodiums and shows
' each one in a modal Form2 viewer: entries 0 to 64 go to rept3 and entries 65 to 129 go to rept4.
' Each value is passed to MetChDansItem with a target number and the report object. Entries come
' in groups of five: the first of a group is written alone, and the next four are each paired with
' a rank label ("1 -", "2 -", "3 -", "3 -") written under its own number. The bounds checks test
' the shared field idx rather than the literal index, so the value of idx on entry decides which
' entries are read. The second report is filled only after the first viewer has been closed.
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uses no local counter. It reads and advances the form-level idx and writes into the
    ''' form-level rept3 and rept4, so whatever idx holds on entry carries through both pages. If
    ''' idx is 0 on entry and every check passes, idx equals the literal index read by each block,
    ''' and it ends at 130 after the last block. Each page has 13 groups of five entries, which
    ''' gives 65 entries per page.
    ''' </summary>
    Private Sub idxSupà80()

        ' This is the first group's lead entry, which has no rank label. The check uses only the
        ' array bound; a Nothing array would fail here, before anything is written.
        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(0), 2, rept3)
        End If
        ' The increment after a lead entry sits outside its If block. It therefore runs even when
        ' the check fails, so idx keeps advancing by one at each group boundary. After the array
        ' runs out, idx grows past UBound and every later check fails.
        idx += 1
        ' The check idx < 65 keeps this page to indices 0 to 64. When idx is 1 here, it matches
        ' TabPodiums(1), so the guard protects the literal index actually read.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            ' The label is written only when the trimmed entry is non-blank, so an empty entry
            ' still has its own text written but no rank label. Trim turns Nothing into an empty
            ' string, so a Nothing entry also counts as blank.
            If Trim(TabPodiums(1)) <> "" Then MetChDansItem("1 -", 42, rept3)
            MetChDansItem(TabPodiums(1), 3, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(2)) <> "" Then MetChDansItem("2 -", 43, rept3)
            MetChDansItem(TabPodiums(2), 4, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(3)) <> "" Then MetChDansItem("3 -", 44, rept3)
            MetChDansItem(TabPodiums(3), 5, rept3)
            idx += 1
        End If
        ' Each group ends with two entries that both carry the label "3 -". Only the target number
        ' differs between them (44 and 45 here).
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(4)) <> "" Then MetChDansItem("3 -", 45, rept3)
            MetChDansItem(TabPodiums(4), 6, rept3)
            idx += 1
        End If
        ' The lead entry of the next group comes at index 5. Like index 0, it gets no label and no
        ' increment inside the block; the increment happens just after End If.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(5), 7, rept3)
        End If

        ' From here on the pattern repeats with fixed steps. For group k (0 to 7), the lead entry
        ' goes to number 2+5k, the four ranked entries go to 3+5k through 6+5k, and their labels
        ' go to 42+4k through 45+4k.
        idx += 1
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(6)) <> "" Then MetChDansItem("1 -", 46, rept3)
            MetChDansItem(TabPodiums(6), 8, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(7)) <> "" Then MetChDansItem("2 -", 47, rept3)
            MetChDansItem(TabPodiums(7), 9, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(8)) <> "" Then MetChDansItem("3 -", 48, rept3)
            MetChDansItem(TabPodiums(8), 10, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(9)) <> "" Then MetChDansItem("3 -", 49, rept3)
            MetChDansItem(TabPodiums(9), 11, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(10), 12, rept3)
        End If

        ' Worked example for the third group (k = 2): index 10 went to 12, and indices 11 to 14 go
        ' to 13 through 16 with labels 50 through 53. This matches 2+5·2 = 12 and 42+4·2 = 50.
        idx += 1
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(11)) <> "" Then MetChDansItem("1 -", 50, rept3)
            MetChDansItem(TabPodiums(11), 13, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(12)) <> "" Then MetChDansItem("2 -", 51, rept3)
            MetChDansItem(TabPodiums(12), 14, rept3)
            idx += 1
        End If

        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(13)) <> "" Then MetChDansItem("3 -", 52, rept3)
            MetChDansItem(TabPodiums(13), 15, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(14)) <> "" Then MetChDansItem("3 -", 53, rept3)
            MetChDansItem(TabPodiums(14), 16, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(15), 17, rept3)
        End If

        idx += 1
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(16)) <> "" Then MetChDansItem("1 -", 54, rept3)
            MetChDansItem(TabPodiums(16), 18, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(17)) <> "" Then MetChDansItem("2 -", 55, rept3)
            MetChDansItem(TabPodiums(17), 19, rept3)
            idx += 1
        End If

        ' Example: index 18 is the third entry of group 3. Its number is 2+15+3 = 20 and its label
        ' number is 42+12+2 = 56.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(18)) <> "" Then MetChDansItem("3 -", 56, rept3)
            MetChDansItem(TabPodiums(18), 20, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(19)) <> "" Then MetChDansItem("3 -", 57, rept3)
            MetChDansItem(TabPodiums(19), 21, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(20), 22, rept3)
        End If

        idx += 1
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(21)) <> "" Then MetChDansItem("1 -", 58, rept3)
            MetChDansItem(TabPodiums(21), 23, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(22)) <> "" Then MetChDansItem("2 -", 59, rept3)
            MetChDansItem(TabPodiums(22), 24, rept3)
            idx += 1
        End If
        ' Example: index 23 is in group 4 at position 3, so its text goes to 2+20+3 = 25 and its
        ' "3 -" label goes to 42+16+2 = 60.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(23)) <> "" Then MetChDansItem("3 -", 60, rept3)
            MetChDansItem(TabPodiums(23), 25, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(24)) <> "" Then MetChDansItem("3 -", 61, rept3)
            MetChDansItem(TabPodiums(24), 26, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(25), 27, rept3)
        End If

        idx += 1
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(26)) <> "" Then MetChDansItem("1 -", 62, rept3)
            MetChDansItem(TabPodiums(26), 28, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(27)) <> "" Then MetChDansItem("2 -", 63, rept3)
            MetChDansItem(TabPodiums(27), 29, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(28)) <> "" Then MetChDansItem("3 -", 64, rept3)
            MetChDansItem(TabPodiums(28), 30, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(29)) <> "" Then MetChDansItem("3 -", 65, rept3)
            MetChDansItem(TabPodiums(29), 31, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(30), 32, rept3)
        End If

        idx += 1
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(31)) <> "" Then MetChDansItem("1 -", 66, rept3)
            MetChDansItem(TabPodiums(31), 33, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(32)) <> "" Then MetChDansItem("2 -", 67, rept3)
            MetChDansItem(TabPodiums(32), 34, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(33)) <> "" Then MetChDansItem("3 -", 68, rept3)
            MetChDansItem(TabPodiums(33), 35, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(34)) <> "" Then MetChDansItem("3 -", 69, rept3)
            MetChDansItem(TabPodiums(34), 36, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(35), 37, rept3)
        End If
        ' Group 7 (indices 35 to 39) is the last one that follows the 2+5k / 42+4k layout. Its
        ' labels end at 73.
        idx += 1
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(36)) <> "" Then MetChDansItem("1 -", 70, rept3)
            MetChDansItem(TabPodiums(36), 38, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(37)) <> "" Then MetChDansItem("2 -", 71, rept3)
            MetChDansItem(TabPodiums(37), 39, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(38)) <> "" Then MetChDansItem("3 -", 72, rept3)
            MetChDansItem(TabPodiums(38), 40, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(39)) <> "" Then MetChDansItem("3 -", 73, rept3)
            MetChDansItem(TabPodiums(39), 41, rept3)
            idx += 1
        End If

        ' Index 40 starts a second run of numbers. From group 8 on, the lead entry goes to
        ' 75+5(k−8) and the ranked entries follow it. This check has no idx < 65 test, but idx can
        ' be at most 40 here on this page, so the test would not change the result.
        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(40), 75, rept3)
        End If

        idx += 1
        ' The labels for group 8 and later start at 100 and follow 100+4(k−8). Number 74 is left
        ' for the page's second title, written after the last group.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(41)) <> "" Then MetChDansItem("1 -", 100, rept3)
            MetChDansItem(TabPodiums(41), 76, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(42)) <> "" Then MetChDansItem("2 -", 101, rept3)
            MetChDansItem(TabPodiums(42), 77, rept3)
            idx += 1
        End If
        ' Example: index 43 is group 8, position 3. Its text goes to 75+0+3 = 78 and its label
        ' goes to 100+0+2 = 102.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(43)) <> "" Then MetChDansItem("3 -", 102, rept3)
            MetChDansItem(TabPodiums(43), 78, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(44)) <> "" Then MetChDansItem("3 -", 103, rept3)
            MetChDansItem(TabPodiums(44), 79, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(45), 80, rept3)
        End If

        idx += 1
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(46)) <> "" Then MetChDansItem("1 -", 104, rept3)
            MetChDansItem(TabPodiums(46), 81, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(47)) <> "" Then MetChDansItem("2 -", 105, rept3)
            MetChDansItem(TabPodiums(47), 82, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(48)) <> "" Then MetChDansItem("3 -", 106, rept3)
            MetChDansItem(TabPodiums(48), 83, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(49)) <> "" Then MetChDansItem("3 -", 107, rept3)
            MetChDansItem(TabPodiums(49), 84, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(50), 85, rept3)
        End If

        ' Group 10 (indices 50 to 54) uses 85 for its lead entry (index 50, written above), 86 to
        ' 89 for its ranked entries, and 108 to 111 for their labels.
        idx += 1
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(51)) <> "" Then MetChDansItem("1 -", 108, rept3)
            MetChDansItem(TabPodiums(51), 86, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(52)) <> "" Then MetChDansItem("2 -", 109, rept3)
            MetChDansItem(TabPodiums(52), 87, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(53)) <> "" Then MetChDansItem("3 -", 110, rept3)
            MetChDansItem(TabPodiums(53), 88, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(54)) <> "" Then MetChDansItem("3 -", 111, rept3)
            MetChDansItem(TabPodiums(54), 89, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(55), 90, rept3)
        End If

        idx += 1
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(56)) <> "" Then MetChDansItem("1 -", 112, rept3)
            MetChDansItem(TabPodiums(56), 91, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(57)) <> "" Then MetChDansItem("2 -", 113, rept3)
            MetChDansItem(TabPodiums(57), 92, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(58)) <> "" Then MetChDansItem("3 -", 114, rept3)
            MetChDansItem(TabPodiums(58), 93, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(59)) <> "" Then MetChDansItem("3 -", 115, rept3)
            MetChDansItem(TabPodiums(59), 94, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(60), 95, rept3)
        End If


        ' The last group on this page (indices 61 to 64) fills numbers 96 to 99 and labels 116 to
        ' 119. Together with 0, 1 and 74, the numbers used on a page run from 0 to 119.
        idx += 1
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(61)) <> "" Then MetChDansItem("1 -", 116, rept3)
            MetChDansItem(TabPodiums(61), 96, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(62)) <> "" Then MetChDansItem("2 -", 117, rept3)
            MetChDansItem(TabPodiums(62), 97, rept3)
            idx += 1
        End If
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(63)) <> "" Then MetChDansItem("3 -", 118, rept3)
            MetChDansItem(TabPodiums(63), 98, rept3)
            idx += 1
        End If
        ' If every check on this page passed, this block leaves idx at 65, which is exactly the
        ' first index the second page reads.
        If idx < 65 And idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(64)) <> "" Then MetChDansItem("3 -", 119, rept3)
            MetChDansItem(TabPodiums(64), 99, rept3)
            idx += 1
        End If
        ' The headers are written after the entries. Number 0 gets Titre, 74 gets the
        ' page-specific Titre1, and 1 gets dateCompét. All three are written even if TabPodiums
        ' supplied no entries.
        MetChDansItem(Titre, 0, rept3)
        MetChDansItem(Titre1, 74, rept3)
        MetChDansItem(dateCompét, 1, rept3)
        ' ShowDialog blocks until the user closes the viewer. The code below, including everything
        ' that fills rept4, runs only after that, so the two previews appear one after the other.
        Dim Frm As New Form2
        Frm.CrystalReportViewer1.ReportSource = rept3
        Frm.ShowDialog()
        ' The form is closed and then disposed before the variable is reused for the second
        ' viewer.
        Frm.Close()
        Frm.Dispose()

        ' The second page reads indices 65 to 129 and writes them to rept4 using the same numbers
        ' as the first page: index i goes where index i−65 went. If the first page stopped early,
        ' idx has already passed UBound here and nothing from the array is written.
        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(65), 2, rept4)
        End If

        idx += 1
        ' Checks on this page test only the array bound. No cap like 65 applies, because index 129
        ' is the last one read and each block reads a single fixed index.
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(66)) <> "" Then MetChDansItem("1 -", 42, rept4)
            MetChDansItem(TabPodiums(66), 3, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(67)) <> "" Then MetChDansItem("2 -", 43, rept4)
            MetChDansItem(TabPodiums(67), 4, rept4)
            idx += 1
        End If

        If idx <= UBound(TabPodiums) Then
            ' Example: index 68 is position 3 of the first group on this page, so it uses 68−65 =
            ' 3 → text at 5 and label "3 -" at 44, the same as index 3 on rept3.
            If Trim(TabPodiums(68)) <> "" Then MetChDansItem("3 -", 44, rept4)
            MetChDansItem(TabPodiums(68), 5, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(69)) <> "" Then MetChDansItem("3 -", 45, rept4)
            MetChDansItem(TabPodiums(69), 6, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(70), 7, rept4)
        End If

        ' As on the first page, this increment after a lead entry runs whether or not the check
        ' before it passed.
        idx += 1
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(71)) <> "" Then MetChDansItem("1 -", 46, rept4)
            MetChDansItem(TabPodiums(71), 8, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(72)) <> "" Then MetChDansItem("2 -", 47, rept4)
            MetChDansItem(TabPodiums(72), 9, rept4)
            idx += 1
        End If

        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(73)) <> "" Then MetChDansItem("3 -", 48, rept4)
            MetChDansItem(TabPodiums(73), 10, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(74)) <> "" Then MetChDansItem("3 -", 49, rept4)
            MetChDansItem(TabPodiums(74), 11, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(75), 12, rept4)
        End If

        idx += 1
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(76)) <> "" Then MetChDansItem("1 -", 50, rept4)
            MetChDansItem(TabPodiums(76), 13, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(77)) <> "" Then MetChDansItem("2 -", 51, rept4)
            MetChDansItem(TabPodiums(77), 14, rept4)
            idx += 1
        End If

        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(78)) <> "" Then MetChDansItem("3 -", 52, rept4)
            MetChDansItem(TabPodiums(78), 15, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(79)) <> "" Then MetChDansItem("3 -", 53, rept4)
            MetChDansItem(TabPodiums(79), 16, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(80), 17, rept4)
        End If

        idx += 1
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(81)) <> "" Then MetChDansItem("1 -", 54, rept4)
            MetChDansItem(TabPodiums(81), 18, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(82)) <> "" Then MetChDansItem("2 -", 55, rept4)
            MetChDansItem(TabPodiums(82), 19, rept4)
            idx += 1
        End If

        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(83)) <> "" Then MetChDansItem("3 -", 56, rept4)
            MetChDansItem(TabPodiums(83), 20, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(84)) <> "" Then MetChDansItem("3 -", 57, rept4)
            MetChDansItem(TabPodiums(84), 21, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(85), 22, rept4)
        End If

        ' Group 4 of this page (indices 85 to 89) mirrors indices 20 to 24. Its lead entry (index
        ' 85, above) is at 22, its ranked entries are at 23 to 26, and their labels are at 58 to
        ' 61.
        idx += 1
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(86)) <> "" Then MetChDansItem("1 -", 58, rept4)
            MetChDansItem(TabPodiums(86), 23, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(87)) <> "" Then MetChDansItem("2 -", 59, rept4)
            MetChDansItem(TabPodiums(87), 24, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(88)) <> "" Then MetChDansItem("3 -", 60, rept4)
            MetChDansItem(TabPodiums(88), 25, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(89)) <> "" Then MetChDansItem("3 -", 61, rept4)
            MetChDansItem(TabPodiums(89), 26, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(90), 27, rept4)
        End If

        idx += 1
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(91)) <> "" Then MetChDansItem("1 -", 62, rept4)
            MetChDansItem(TabPodiums(91), 28, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(92)) <> "" Then MetChDansItem("2 -", 63, rept4)
            MetChDansItem(TabPodiums(92), 29, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(93)) <> "" Then MetChDansItem("3 -", 64, rept4)
            MetChDansItem(TabPodiums(93), 30, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(94)) <> "" Then MetChDansItem("3 -", 65, rept4)
            MetChDansItem(TabPodiums(94), 31, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(95), 32, rept4)
        End If

        idx += 1
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(96)) <> "" Then MetChDansItem("1 -", 66, rept4)
            MetChDansItem(TabPodiums(96), 33, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(97)) <> "" Then MetChDansItem("2 -", 67, rept4)
            MetChDansItem(TabPodiums(97), 34, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(98)) <> "" Then MetChDansItem("3 -", 68, rept4)
            MetChDansItem(TabPodiums(98), 35, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(99)) <> "" Then MetChDansItem("3 -", 69, rept4)
            MetChDansItem(TabPodiums(99), 36, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(100), 37, rept4)
        End If
        idx += 1
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(101)) <> "" Then MetChDansItem("1 -", 70, rept4)
            MetChDansItem(TabPodiums(101), 38, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(102)) <> "" Then MetChDansItem("2 -", 71, rept4)
            MetChDansItem(TabPodiums(102), 39, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(103)) <> "" Then MetChDansItem("3 -", 72, rept4)
            MetChDansItem(TabPodiums(103), 40, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(104)) <> "" Then MetChDansItem("3 -", 73, rept4)
            MetChDansItem(TabPodiums(104), 41, rept4)
            idx += 1
        End If

        ' Index 105 mirrors index 40, so it also jumps to number 75 and starts the second run of
        ' numbers for this report.
        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(105), 75, rept4)
        End If

        idx += 1
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(106)) <> "" Then MetChDansItem("1 -", 100, rept4)
            MetChDansItem(TabPodiums(106), 76, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(107)) <> "" Then MetChDansItem("2 -", 101, rept4)
            MetChDansItem(TabPodiums(107), 77, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            ' Example: index 108 is 43 after subtracting 65, so its text goes to 78 and its "3 -"
            ' label goes to 102.
            If Trim(TabPodiums(108)) <> "" Then MetChDansItem("3 -", 102, rept4)
            MetChDansItem(TabPodiums(108), 78, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(109)) <> "" Then MetChDansItem("3 -", 103, rept4)
            MetChDansItem(TabPodiums(109), 79, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(110), 80, rept4)
        End If

        idx += 1
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(111)) <> "" Then MetChDansItem("1 -", 104, rept4)
            MetChDansItem(TabPodiums(111), 81, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(112)) <> "" Then MetChDansItem("2 -", 105, rept4)
            MetChDansItem(TabPodiums(112), 82, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(113)) <> "" Then MetChDansItem("3 -", 106, rept4)
            MetChDansItem(TabPodiums(113), 83, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(114)) <> "" Then MetChDansItem("3 -", 107, rept4)
            MetChDansItem(TabPodiums(114), 84, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(115), 85, rept4)
        End If

        idx += 1
        If idx <= UBound(TabPodiums) Then
            ' Group 10 of this page (indices 115 to 119) uses 85 for its lead entry (index 115,
            ' written above), 86 to 89 for the ranked entries, and 108 to 111 for the labels, like
            ' indices 50 to 54.
            If Trim(TabPodiums(116)) <> "" Then MetChDansItem("1 -", 108, rept4)
            MetChDansItem(TabPodiums(116), 86, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(117)) <> "" Then MetChDansItem("2 -", 109, rept4)
            MetChDansItem(TabPodiums(117), 87, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(118)) <> "" Then MetChDansItem("3 -", 110, rept4)
            MetChDansItem(TabPodiums(118), 88, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(119)) <> "" Then MetChDansItem("3 -", 111, rept4)
            MetChDansItem(TabPodiums(119), 89, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(120), 90, rept4)
        End If

        idx += 1
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(121)) <> "" Then MetChDansItem("1 -", 112, rept4)
            MetChDansItem(TabPodiums(121), 91, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(122)) <> "" Then MetChDansItem("2 -", 113, rept4)
            MetChDansItem(TabPodiums(122), 92, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(123)) <> "" Then MetChDansItem("3 -", 114, rept4)
            MetChDansItem(TabPodiums(123), 93, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(124)) <> "" Then MetChDansItem("3 -", 115, rept4)
            MetChDansItem(TabPodiums(124), 94, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            MetChDansItem(TabPodiums(125), 95, rept4)
        End If

        idx += 1
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(126)) <> "" Then MetChDansItem("1 -", 116, rept4)
            MetChDansItem(TabPodiums(126), 96, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(127)) <> "" Then MetChDansItem("2 -", 117, rept4)
            MetChDansItem(TabPodiums(127), 97, rept4)
            idx += 1
        End If
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(128)) <> "" Then MetChDansItem("3 -", 118, rept4)
            MetChDansItem(TabPodiums(128), 98, rept4)
            idx += 1
        End If
        ' Index 129 is the last one read. If all checks passed, idx ends at 130, so it must be set
        ' again before this method is used with a fresh array.
        If idx <= UBound(TabPodiums) Then
            If Trim(TabPodiums(129)) <> "" Then MetChDansItem("3 -", 119, rept4)
            MetChDansItem(TabPodiums(129), 99, rept4)
            idx += 1
        End If
        ' The headers for rept4 are the same as for rept3, except that number 74 gets Titre2
        ' instead of Titre1. This page is shown even when it received no entries.
        MetChDansItem(Titre, 0, rept4)
        MetChDansItem(Titre2, 74, rept4)
        MetChDansItem(dateCompét, 1, rept4)
        ' A new Form2 is created, because the previous instance was disposed. Reusing it would not
        ' work.
        Frm = New Form2
        Frm.CrystalReportViewer1.ReportSource = rept4
        ' This is the second modal preview. The method returns only after the user closes it, and
        ' the form is then closed and disposed like the first.
        Frm.ShowDialog()
        Frm.Close()
        Frm.Dispose()
    End Sub
End Class
