Imports System.Reflection
Imports System.Windows.Forms

' Form64RI and its repechage window: a double-click moves a name to the box its bout feeds.
Public Class Form64RITests

    Private Shared Sub DoubleClic(c As Control)
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    'Row 16 of the repechage window's table: bout 31-32 feeds box 80
    <Fact>
    Public Sub Row16_bout_moves_TextBox31_to_box_80()
        Using f As New Terminal.Form64RIrep
            f.TextBox31.Text = "NOM31 P."
            DoubleClic(f.TextBox31)
            Assert.Equal("NOM31 P.", f.TextBox80.Text)
            Assert.Equal("", f.TextBox40.Text)
        End Using
    End Sub

    'The main sheet's boxes are joined to TraiteDblClic
    <Fact>
    Public Sub Main_sheet_double_click_moves_the_name_on()
        Using f As New Terminal.Form64RI
            f.TextBox31.Text = "NOM31 P."
            DoubleClic(f.TextBox31)
            Assert.Equal("NOM31 P.", f.TextBox80.Text)
        End Using
    End Sub
End Class
