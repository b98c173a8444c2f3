''' <summary>
''' Shows a form whose one button simply closes it.
''' </summary>
Public Class FormBidon

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.Close()

    End Sub
End Class
