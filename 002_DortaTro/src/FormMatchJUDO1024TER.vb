''' <summary>
''' The judo scoreboard worked with the mouse (Options/Judo: "Scoreboard for mouse"): the board
''' of FormMatchJUDO1024, every mark by a click (left adds, right takes away).
''' </summary>
Public Class FormMatchJUDO1024TER
    Inherits FormMatchJUDO1024

    Public Sub New()
        MyBase.New()
        Me.Text = "Judo"
    End Sub

End Class
