Imports System.Reflection
Imports TestDispatching

' The jobs of TestDispatching, driven as the program joins them: Form1 dispatches, opens the
' FormRepartN screen, and the screen's own handlers move, split, swap, reset and print.
' One class, so that the tests (which share the module's mats) run one after the other.
Public Class DispatchTests

    ''' <summary>
    ''' The four entries total 72 + 55 + 30 + 45 = 202 minutes. Expected lists and headings below
    ''' depend on these exact strings. On 2 mats, for example, the reset test expects A and D on mat
    ''' 1 (117 min) and B and C on mat 2 (85 min, "1h 25 min.").
    ''' </summary>
    Private Const Catégories As String = "A : 1h 12 min." & vbCrLf & "B : 0h 55 min." & vbCrLf & "C : 0h 30 min." & vbCrLf & "D : 0h 45 min."

    ''' <summary>
    ''' Uses reflection to call a private event handler by name, so a test can fire it without real
    ''' mouse input. A wrong name makes GetMethod return Nothing and the call fail. An exception
    ''' raised inside the handler comes back wrapped in a TargetInvocationException.
    ''' </summary>
    Private Shared Sub Appelle(f As Object, nom As String, ParamArray args As Object())
        f.GetType().GetMethod(nom, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, args)
    End Sub

    ''' <summary>Runs ouvre, which shows a T modally, and acts on that T before closing it.</summary>
    Private Shared Sub SurModal(Of T As Form)(ouvre As Action, agit As Action(Of T))
        ' The tick handler runs inside the modal loop. An exception there is stored in erreur and
        ' rethrown once ouvre has returned, so the failure reaches the test.
        Dim vu As Boolean = False, erreur As Exception = Nothing
        ' A Windows Forms timer ticks on the UI thread. ShowDialog keeps pumping messages, so the
        ' handler still runs while ouvre is blocked. It polls every 100 ms until a T is shown.
        Dim tm As New Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                ' Only a visible T counts, so a T that is open but not yet shown
                                ' is skipped until a later tick.
                                Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                If f Is Nothing Then Return
                                ' The timer stops before agit runs because agit may open its own
                                ' modal through a nested SurModal, which pumps messages. A running
                                ' timer would then tick again and act on the same form twice.
                                tm.Stop()
                                Try
                                    agit(f)
                                Catch ex As Exception
                                    erreur = ex
                                End Try
                                vu = True
                                ' Closing the form ends its ShowDialog, which lets ouvre return.
                                f.Close()
                            End Sub
        tm.Start()
        ' Blocks until the modal form closes. If no T ever appears, ouvre returns at once and vu
        ' stays False.
        ouvre()
        ' A second Stop covers the case where the form never appeared, so the timer cannot keep
        ' firing into later tests.
        tm.Stop()
        tm.Dispose()
        If erreur IsNot Nothing Then Throw New Exception(erreur.Message, erreur)
        Assert.True(vu, GetType(T).Name & " was not shown")
    End Sub

    ''' <summary>Types the competition into Form1, clicks Répartir and acts on the screen it opens.</summary>
    Private Shared Sub Répartit(Of T As Form)(nbTapis As String, salle As Boolean, agit As Action(Of T))
        Using f As New Form1
            ' The form is shown first because PerformClick does nothing on a button that cannot be
            ' selected, which includes one that is not visible.
            f.Show()
            f.TextBoxTitre.Text = "Open 2026"
            f.ComboBoxLangue.SelectedItem = "FR"
            f.ComboBoxNbTapis.SelectedItem = nbTapis
            f.CheckBoxSalle.Checked = salle
            f.TextBoxCatégories.Text = Catégories
            ' The Répartir click opens the dispatch screen modally, and SurModal finds it and runs
            ' agit on it.
            SurModal(Of T)(Sub() f.ButtonRépartir.PerformClick(), agit)
        End Using
    End Sub

    ''' <summary>
    ''' Mat N's list is named ListeTapisN and its heading LabelN. Find searches nested containers
    ''' too, and taking (0) fails if no control has that name.
    ''' </summary>
    Private Shared Function Liste(f As Form, no As Integer) As ListBox
        Return CType(f.Controls.Find("ListeTapis" & no, True)(0), ListBox)
    End Function

    Private Shared Function EnTête(f As Form, no As Integer) As Label
        Return CType(f.Controls.Find("Label" & no, True)(0), Label)
    End Function

    Private Shared Function Entrées(l As ListBox) As String()
        Return l.Items.Cast(Of Object).Select(Function(x) x.ToString()).ToArray()
    End Function

    ''' <summary>
    ''' Each mat count, with or without the hall box, must open its own screen class. Hall ("bis")
    ''' screens exist only for 4, 5 and 6 mats.
    ''' </summary>
    <Theory>
    <InlineData(GetType(FormRepart1), "1", False)>
    <InlineData(GetType(FormRepart2), "2", False)>
    <InlineData(GetType(FormRepart3), "3", False)>
    <InlineData(GetType(FormRepart4), "4", False)>
    <InlineData(GetType(FormRepart4bis), "4", True)>
    <InlineData(GetType(FormRepart5), "5", False)>
    <InlineData(GetType(FormRepart5bis), "5", True)>
    <InlineData(GetType(FormRepart6), "6", False)>
    <InlineData(GetType(FormRepart6bis), "6", True)>
    <InlineData(GetType(FormRepart8), "8", False)>
    Public Sub Dispatch_puts_every_category_on_one_mat_with_its_total_in_the_heading(écran As Type, nb As String, salle As Boolean)
        ' The screen is kept so its type can be checked once the modal has closed. Its type is
        ' only known as Form here.
        Dim vu As Form = Nothing
        Répartit(Of Form)(nb, salle,
            Sub(f)
                vu = f
                Dim toutes As New List(Of String)
                ' Each heading must read "Tapis N = " followed by the formatted sum of that mat's
                ' entries. With 1 mat, all four entries give 202 min, which is "3h 22 min.".
                For no = 1 To CInt(nb)
                    Dim l = Entrées(Liste(f, no))
                    toutes.AddRange(l)
                    Assert.Equal("Tapis " & no & " = " & strTpsShortMinToHm(CShort(intSommeDeCeTap(l))), EnTête(f, no).Text)
                Next
                ' Entries are sorted before the comparison because their mat order depends on the
                ' count. The check proves that each category is placed exactly once, with none
                ' lost, duplicated or split.
                Assert.Equal({"A : 1h 12 min.", "B : 0h 55 min.", "C : 0h 30 min.", "D : 0h 45 min."}, toutes.OrderBy(Function(x) x).ToArray())
            End Sub)
        Assert.IsType(écran, vu)
    End Sub

    <Fact>
    Public Sub Drag_onto_another_mat_inserts_the_entry_there_and_its_total_follows()
        Répartit(Of FormRepart2)("2", False,
            Sub(f)
                Dim l1 = Liste(f, 1), l2 = Liste(f, 2)
                ' The press is 3 px inside the first item's rectangle on mat 1, so the drag starts
                ' from A.
                Dim p = l1.GetItemRectangle(0).Location + New Size(3, 3)
                Appelle(f, "ListeTapis1_MouseDown", l1, New MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y, 0))
                ' The drop point is near the bottom of mat 2, below its last item, and in screen
                ' coordinates, as DragEventArgs use them.
                Dim sous = l2.PointToScreen(New Point(5, l2.Height - 3))
                ' The data carries the dragged text, and a key state of 1 means the left button is
                ' down.
                Dim e As New DragEventArgs(New DataObject(l1.Items(0).ToString()), 1, sous.X, sous.Y, DragDropEffects.All, DragDropEffects.None)
                ' DragOver comes before DragDrop, in the order of a real drag.
                Appelle(f, "ListeTapis2_DragOver", l2, e)
                Appelle(f, "ListeTapis2_DragDrop", l2, e)
                Assert.Equal(2, intNOtapisEnCoursPendantDrag)
                Assert.Equal({"B : 0h 55 min.", "C : 0h 30 min.", "A : 1h 12 min."}, Entrées(l2))
                ' Mat 2's total is 55 + 30 + 72 = 157 minutes, which is "2h 37 min.".
                Assert.Equal("Tapis 2 = 2h 37 min.", EnTête(f, 2).Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Double_click_splits_a_category_in_two_halves()
        Répartit(Of FormRepart2)("2", False,
            Sub(f)
                Dim l1 = Liste(f, 1)
                l1.SelectedIndex = 0
                Appelle(f, "ListeTapis1_DoubleClick", l1, EventArgs.Empty)
                ' A (72 min) is replaced where it stood by "(1)" with 36 min, and "(2)" with 36
                ' min goes to the end of the list. The mat total stays at 36 + 45 + 36 = 117
                ' minutes.
                Assert.Equal({"(1) A : 0h 36 min.", "D : 0h 45 min.", "(2) A : 0h 36 min."}, Entrées(l1))
                Assert.Equal("Tapis 1 = 1h 57 min.", EnTête(f, 1).Text)
            End Sub)
    End Sub

    ' B (55 min) lies on mat 2 of every screen from 2 mats on: its two halves keep the mat total.
    <Theory>
    <InlineData("2", False)>
    <InlineData("3", False)>
    <InlineData("4", False)>
    <InlineData("4", True)>
    <InlineData("5", False)>
    <InlineData("5", True)>
    <InlineData("6", False)>
    <InlineData("6", True)>
    <InlineData("8", False)>
    Public Sub Splitting_an_odd_time_keeps_the_mat_total(nb As String, salle As Boolean)
        Répartit(Of Form)(nb, salle,
            Sub(f)
                ' The heading is read before the split so the test can check that the split leaves
                ' it unchanged.
                Dim l2 = Liste(f, 2), avant = EnTête(f, 2).Text
                ' B's position on mat 2 differs between screens, so it is looked up rather than
                ' assumed.
                l2.SelectedIndex = Array.IndexOf(Entrées(l2), "B : 0h 55 min.")
                Appelle(f, "ListeTapis2_DoubleClick", l2, EventArgs.Empty)
                ' Split halves are recognised by their leading "(" marker.
                Dim moitiés = Entrées(l2).Where(Function(x) x.StartsWith("(")).ToArray()
                Assert.Equal(2, moitiés.Length)
                ' 55 is odd, so the two halves must still add up to 55. Rounding both down to 27 +
                ' 27 would fail here.
                Assert.Equal(55, intSommeDeCeTap(moitiés))
                Assert.Equal(avant, EnTête(f, 2).Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Double_click_with_nothing_selected_splits_nothing()
        Répartit(Of FormRepart5)("5", False,
            Sub(f)
                Dim l1 = Liste(f, 1)
                ' An index of -1 clears the selection. Mat 1 then holds only A, and a double-click
                ' must leave it unchanged.
                l1.SelectedIndex = -1
                Appelle(f, "ListeTapis1_DoubleClick", l1, EventArgs.Empty)
                Assert.Equal({"A : 1h 12 min."}, Entrées(l1))
            End Sub)
    End Sub

    <Fact>
    Public Sub A_heading_swap_outlives_a_split_and_reaches_the_report()
        Dim texte As String = Nothing
        Répartit(Of FormRepart4)("4", False,
            Sub(f)
                ' Clicking heading 1 and then heading 3 swaps their mat numbers, while each
                ' heading keeps its own mat's total.
                Appelle(f, "Label1_Click", EnTête(f, 1), EventArgs.Empty)
                Appelle(f, "Label1_Click", EnTête(f, 3), EventArgs.Empty)
                Liste(f, 2).SelectedIndex = 0
                ' A split on mat 2 rebuilds its total. The assertions that follow check that the
                ' earlier number swap on mats 1 and 3 survives it.
                Appelle(f, "ListeTapis2_DoubleClick", Liste(f, 2), EventArgs.Empty)
                Assert.Equal("Tapis 3 = 1h 12 min.", EnTête(f, 1).Text)
                Assert.Equal("Tapis 1 = 0h 30 min.", EnTête(f, 3).Text)
                ' ButtonOK opens Form2 modally, and the report text is read from the first child
                ' control of the viewer.
                SurModal(Of Form2)(Sub() f.ButtonOK.PerformClick(), Sub(p) texte = p.CrystalReportViewer1.Controls(0).Text)
            End Sub)
        ' The report line for the first mat uses the swapped number 3.
        Assert.Contains("Tapis / Mat   3   1h 12 min.", texte.Split({vbCrLf, vbLf}, StringSplitOptions.None))
    End Sub

    <Fact>
    Public Sub Clicks_on_two_headings_swap_their_numbers_and_right_clicks_on_two_mats_swap_their_contents()
        Répartit(Of FormRepart3)("3", False,
            Sub(f)
                Appelle(f, "Label1_Click", EnTête(f, 1), EventArgs.Empty)
                Appelle(f, "Label1_Click", EnTête(f, 3), EventArgs.Empty)
                Assert.Equal("Tapis 3 = 1h 12 min.", EnTête(f, 1).Text)
                ' Mat 3 holds C and D, 30 + 45 = 75 minutes, which is "1h 15 min.".
                Assert.Equal("Tapis 1 = 1h 15 min.", EnTête(f, 3).Text)

                ' Right-clicks on two mats in turn swap their contents. The click position does
                ' not matter here.
                Dim droit As New MouseEventArgs(MouseButtons.Right, 1, 2, 2, 0)
                Appelle(f, "ListeTapis1_MouseDown", Liste(f, 1), droit)
                Appelle(f, "ListeTapis2_MouseDown", Liste(f, 2), droit)
                Assert.Equal({"B : 0h 55 min."}, Entrées(Liste(f, 1)))
                Assert.Equal({"A : 1h 12 min."}, Entrées(Liste(f, 2)))
                ' Each heading keeps its swapped number while its total follows the new contents.
                ' The module's TabTapis1 must match the list as well.
                Assert.Equal("Tapis 3 = 0h 55 min.", EnTête(f, 1).Text)
                Assert.Equal("Tapis 2 = 1h 12 min.", EnTête(f, 2).Text)
                Assert.Equal({"B : 0h 55 min."}, TabTapis1)
            End Sub)
    End Sub

    <Fact>
    Public Sub Reset_puts_the_dispatch_back()
        Répartit(Of FormRepart2)("2", False,
            Sub(f)
                Liste(f, 2).SelectedIndex = 0
                Appelle(f, "ListeTapis2_DoubleClick", Liste(f, 2), EventArgs.Empty)
                ' The Réinit button undoes the split and restores the original 2-mat dispatch.
                f.ButtonRéinit.PerformClick()
                Assert.Equal({"A : 1h 12 min.", "D : 0h 45 min."}, Entrées(Liste(f, 1)))
                Assert.Equal({"B : 0h 55 min.", "C : 0h 30 min."}, Entrées(Liste(f, 2)))
                Assert.Equal("Tapis 2 = 1h 25 min.", EnTête(f, 2).Text)
            End Sub)
    End Sub

    <Theory>
    <InlineData("1", False)>
    <InlineData("2", False)>
    <InlineData("3", False)>
    <InlineData("4", False)>
    <InlineData("4", True)>
    <InlineData("5", False)>
    <InlineData("5", True)>
    <InlineData("6", False)>
    <InlineData("6", True)>
    <InlineData("8", False)>
    Public Sub Print_preview_shows_title_mats_totals_and_categories(nb As String, salle As Boolean)
        ' Headings are collected inside agit because the screen is closed by the time the report
        ' text is checked.
        Dim texte As String = Nothing, enTêtes As New List(Of String)
        Répartit(Of Form)(nb, salle,
            Sub(f)
                For no = 1 To CInt(nb)
                    enTêtes.Add(EnTête(f, no).Text)
                Next
                ' The button is found by name because the screen is typed only as Form here.
                SurModal(Of Form2)(Sub() CType(f.Controls.Find("ButtonOK", True)(0), Button).PerformClick(),
                                   Sub(p) texte = p.CrystalReportViewer1.Controls(0).Text)
            End Sub)
        ' Splitting on both CRLF and LF handles either line ending in the report text.
        Dim lignes = texte.Split({vbCrLf, vbLf}, StringSplitOptions.None)
        Assert.Equal("Open 2026", lignes(0))
        ' Substring(6, 1) takes a single digit, which works because mat numbers stop at 8.
        For Each t In enTêtes
            ' "Tapis 2 = 1h 25 min." on the screen, "Tapis / Mat   2   1h 25 min." in the report.
            Assert.Contains("Tapis / Mat   " & t.Substring(6, 1) & "   " & t.Substring(10), lignes)
        Next
        ' The report lists each category as its name followed by its time in parentheses.
        Assert.Contains("A   (1h 12 min.)", lignes)
        Assert.Contains("D   (0h 45 min.)", lignes)
    End Sub

    <Fact>
    Public Sub Help_About_and_Back()
        Using f As New Form1
            f.Show()
            f.ComboBoxLangue.SelectedItem = "EN"
            ' With EN selected, the help form must show the English text.
            SurModal(Of FormMainAide)(Sub() f.ButtonAide.PerformClick(),
                                      Sub(a)
                                          Assert.True(a.RichTextBoxEN.Visible)
                                          Assert.Contains("drag and drop", a.RichTextBoxEN.Text)
                                      End Sub)
            SurModal(Of FrmApropos)(Sub() f.ButtonAPropos.PerformClick(),
                                    Sub(a) Assert.StartsWith("Is a free utility", a.Label1.Text))
        End Using
        Répartit(Of FormRepart2)("2", False,
            Sub(f)
                SurModal(Of FormAide)(Sub() f.ButtonHelp.PerformClick(), Sub(a) Assert.Equal("Aide", a.Text))
                ' Back hides the screen and writes the dispatch to c:\TestDispatch.txt, which is
                ' read below.
                f.ButtonRet.PerformClick()
                Assert.False(f.Visible)
            End Sub)
        Assert.Contains("B : 0h 55 min.", File.ReadAllLines("c:\TestDispatch.txt"))
    End Sub

    <Fact>
    Public Sub A_line_without_a_time_is_refused()
        Using f As New Form1
            f.Show()
            f.TextBoxCatégories.Text = "A : 1h 12 min." & vbCrLf & "Sans temps"
            ' The list is cleared first so only the messages raised by this click are checked.
            Dialogs.Shown.Clear()
            Dialogs.AnswerDialogs(Sub() f.ButtonRépartir.PerformClick())
            Assert.Contains(Dialogs.Shown, Function(s) s.EndsWith("Catégorie sans temps : Sans temps"))
            ' The refused input shows a message and opens no screen, so Form1 stays visible.
            Assert.True(f.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Each_category_goes_onto_the_mat_with_the_least_time_so_far()
        ' Each entry goes to the mat with the least time so far, with ties going to the lower mat:
        ' A→1 (60), B→2 (30), C→3 (20), D→3 (60), E→2 (40).
        RépartitSurLesTapis({"A : 1h 00 min.", "B : 0h 30 min.", "C : 0h 20 min.", "D : 0h 40 min.", "E : 0h 10 min."}, 3)
        Assert.Equal({"A : 1h 00 min."}, TabTapis1)
        Assert.Equal({"B : 0h 30 min.", "E : 0h 10 min."}, TabTapis2)
        Assert.Equal({"C : 0h 20 min.", "D : 0h 40 min."}, TabTapis3)
        Assert.Empty(TabTapis4)
        ' The saved copy of mat 2 matches the placed entries, which is what Reset restores from.
        Assert.Equal(TabTapis2, TabSave2)
    End Sub

    <Fact>
    Public Sub Times_are_parsed_and_written_back()
        Assert.Equal(72, strRetourneTpsDeChEnIntMinutes("1h 12 min."))
        Assert.Equal("1h 12 min.", strTpsShortMinToHm(72))
        Assert.Equal("0h 05 min.", strTpsShortMinToHm(5))
        ' The time is read after " : ", whatever the prefix or hyphen before it, and Nothing
        ' yields 0.
        Assert.Equal(72, strRetourneTpsDeTableauChEnIntMinutes("(1) Cat -46 : 1h 12 min."))
        Assert.Equal(0, strRetourneTpsDeTableauChEnIntMinutes(Nothing))
        Assert.Equal("Cat : 0h 36 min.", ChangeTempsDansStrCH1avecIntTps("Cat : 1h 12 min.", 36))
        Assert.Equal("Cat -46", strTêteSeule("Cat -46 : 1h 12 min."))
        Assert.Equal("(1h 12 min.)", strQueueSeuleEntreParenthèses("Cat -46 : 1h 12 min."))
        ' The Nothing slot is skipped, giving 30 + 72 = 102 minutes, which is "1h 42 min.".
        Assert.Equal("1h 42 min.", strTempsTotalDeTab({"A : 0h 30 min.", "B : 1h 12 min.", Nothing}))
    End Sub

    <Fact>
    Public Sub Swapping_two_headings_keeps_each_total()
        Dim c1 = "Tapis 1 = 2h 37 min.", c3 = "Tapis 3 = 2h 20 min."
        ' Both strings change after the call, so they are passed by reference.
        strIntervertitTêtesC1etC2(c1, c3)
        Assert.Equal("Tapis 3 = 2h 37 min.", c1)
        Assert.Equal("Tapis 1 = 2h 20 min.", c3)
    End Sub

End Class
