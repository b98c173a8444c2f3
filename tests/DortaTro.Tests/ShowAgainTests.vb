Imports System.Reflection

' A window shown again by ShowDialog runs its Load again under Mono: half A of the 128 sheet.
Public Class ShowAgainTests

    ' A name moved on half A, the half left by its main-table button and loaded again: the move
    ' is still there, over the panel a bout of half A saved before.
    <Fact>
    Public Sub A_move_on_half_A_stays_when_the_half_is_shown_again()
        SetLang(1)
        ReDim gTab(1902)
        For i = 0 To 1902
            gTab(i) = ""
        Next
        gTab(0) = "Open" : gTab(2) = "M-100" : gTab(3) = "128" : gTab(5) = "1"
        gTab(138) = "ROUX-FRA" : gTab(315) = "TextBox65$"
        Using f As New FormTABINT128A
            f.FormTABINT128A_Load(f, EventArgs.Empty)
            GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.Controls("TextBox1"), {EventArgs.Empty})
            f.GetType().GetMethod("ButtonTABPRINCIPAL_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
            f.FormTABINT128A_Load(f, EventArgs.Empty)
            Assert.Equal("ROUX", f.Controls("TextBox65").Text)
        End Using
    End Sub

End Class
