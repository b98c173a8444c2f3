''' <summary>
''' Localized prompt that opens the OpenOffice web site in the shell's default handler. When
''' gLangueCur is 1 the French site is opened, otherwise the international site.
''' </summary>
Public Class FormDownloadOOo

    Private Sub FormDownloadOOo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = TabLangCur(309)
        Label1.Text = TabLangCur(306)
        Button1.Text = TabLangCur(307)
        ButtonAnnule.Text = TabLangCur(308)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim cSendMailProc As New Process

        Select Case gLangueCur
            Case 1
                cSendMailProc.StartInfo.FileName = "http://fr.openoffice.org/"
            Case Else
                cSendMailProc.StartInfo.FileName = "http://www.openoffice.org/"
        End Select

        ' Starting a process with a URL as its file name hands it to the shell. Close only frees
        ' the Process object and leaves the browser running.
        cSendMailProc.Start()
        cSendMailProc.Close()
    End Sub

    Private Sub ButtonAnnule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAnnule.Click
        Me.Close()
    End Sub
End Class
