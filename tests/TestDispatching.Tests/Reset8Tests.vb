Imports TestDispatching

' Issue 24, point 1: the 8-mat Reset after a dispatch that leaves mats empty (saved as one slot
' holding Nothing), through ResetTests' own Form1 driver.
Partial Public Class ResetTests

    <Fact>
    Public Sub Reset_on_8_mats_after_a_dispatch_that_leaves_a_mat_empty()
        Répartit(Of FormRepart8)("8", "A : 1h 00 min." & vbCrLf & "B : 0h 30 min." & vbCrLf & "C : 0h 20 min.",
            Sub(f)
                f.ButtonRéinit.PerformClick()
                Assert.Equal({"B : 0h 30 min."}, Entrées(f, 2))
                Assert.Empty(Entrées(f, 8))
            End Sub)
    End Sub
End Class
