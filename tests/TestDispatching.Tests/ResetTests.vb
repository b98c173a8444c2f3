Imports System.Reflection
Imports TestDispatching

' The screens share the module's mats: the tests of this assembly run one after the other.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Réinit (Reset) and Back after a dispatch, driven from Form1's Répartir as the program joins them.
Public Class ResetTests

    ''' <summary>Types the categories into Form1, clicks Répartir and acts on the screen it opens.</summary>
    Private Shared Sub Répartit(Of T As Form)(nbTapis As String, catégories As String, agit As Action(Of T))
        ' This version leaves the hall box unchecked and takes the categories as a parameter. It
        ' uses the same timer polling as the dispatch tests.
        Dim erreur As Exception = Nothing, vu As Boolean = False
        Using f As New Form1
            f.Show()
            f.TextBoxTitre.Text = "Open 2026"
            f.ComboBoxLangue.SelectedItem = "FR"
            f.ComboBoxNbTapis.SelectedItem = nbTapis
            f.TextBoxCatégories.Text = catégories
            Dim tm As New Timer With {.Interval = 100}
            AddHandler tm.Tick, Sub()
                                    Dim e = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                    If e Is Nothing Then Return
                                    tm.Stop()
                                    Try
                                        agit(e)
                                    Catch ex As Exception
                                        erreur = ex
                                    End Try
                                    vu = True
                                    e.Close()
                                End Sub
            tm.Start()
            f.ButtonRépartir.PerformClick()
            ' Disposing the timer also stops it, whether or not the screen appeared.
            tm.Dispose()
        End Using
        ' ToString keeps the stack trace of a failure raised inside agit.
        If erreur IsNot Nothing Then Throw New Exception(erreur.ToString())
        Assert.True(vu)
    End Sub

    Private Shared Function Entrées(f As Form, no As Integer) As String()
        Return CType(f.Controls.Find("ListeTapis" & no, True)(0), ListBox).Items.Cast(Of Object).Select(Function(x) x.ToString()).ToArray()
    End Function

    ' An empty mat is saved as one slot holding Nothing: Reset skips it, on 4 mats as on 8.
    <Fact>
    Public Sub Reset_after_a_dispatch_that_leaves_a_mat_empty()
        ' With 3 categories, 4 mats get A, B, C and an empty mat 4. On 8 mats, mats 4 to 8 stay
        ' empty.
        Dim Catégories = "A : 1h 00 min." & vbCrLf & "B : 0h 30 min." & vbCrLf & "C : 0h 20 min."
        Répartit(Of FormRepart4)("4", Catégories,
            Sub(f)
                f.ButtonRéinit.PerformClick()
                Assert.Equal({"A : 1h 00 min."}, Entrées(f, 1))
                Assert.Equal({"C : 0h 20 min."}, Entrées(f, 3))
                Assert.Empty(Entrées(f, 4))
            End Sub)
        Répartit(Of FormRepart8)("8", Catégories,
            Sub(f)
                f.ButtonRéinit.PerformClick()
                Assert.Equal({"B : 0h 30 min."}, Entrées(f, 2))
                Assert.Empty(Entrées(f, 8))
            End Sub)
    End Sub

    <Fact>
    Public Sub Reset_then_Back_writes_what_the_screen_shows()
        Répartit(Of FormRepart2)("2", "A : 1h 12 min." & vbCrLf & "B : 0h 55 min." & vbCrLf & "C : 0h 30 min." & vbCrLf & "D : 0h 45 min.",
            Sub(f)
                CType(f.Controls.Find("ListeTapis2", True)(0), ListBox).SelectedIndex = 0
                ' Splits B on mat 2 into two halves before the reset.
                f.GetType().GetMethod("ListeTapis2_DoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.Controls.Find("ListeTapis2", True)(0), EventArgs.Empty})
                f.ButtonRéinit.PerformClick()
                f.ButtonRet.PerformClick()
            End Sub)
        ' The file holds the title, then each heading followed by its entries. It shows the state
        ' after reset, with no halves: mat 1 at 117 min and mat 2 at 85 min.
        Assert.Equal({"Open 2026", "Tapis 1 = 1h 57 min.", "A : 1h 12 min.", "D : 0h 45 min.", "Tapis 2 = 1h 25 min.", "B : 0h 55 min.", "C : 0h 30 min."},
                     File.ReadAllLines("c:\TestDispatch.txt"))
    End Sub
End Class
