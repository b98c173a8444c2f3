''' <summary>
''' On load, shows the form and repaints Label1 at once.
''' </summary>
Public Class FormNetwork
    Private Sub FormNetwork_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Show()
        Label1.Refresh()
    End Sub
End Class
