''' <summary>
''' Routes Click events from labels Lab_PTS, Lab_FI and Lab_V to one shared handler.
''' </summary>
Public Class FormTemp
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lab_PTS.Click, Lab_FI.Click, Lab_V.Click

    End Sub

End Class
