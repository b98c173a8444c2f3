''' <summary>
''' Shows an about dialog. On load it puts the program name and the shared NumVersion value into the
''' version label. Each link hands a mail or web address to Process as a file name, so the shell
''' opens it with the handler registered for that scheme, and the button closes the dialog.
''' </summary>
Public Class FormApropos

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelVersion.Click

    End Sub


    Private Sub LinkLabelMail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelMail.LinkClicked

        Dim myProcess As New Process
        myProcess.StartInfo.FileName = "mailto:contact@mailhost.example"
        myProcess.Start()
        ' Close only frees this Process object's resources; it does not end the mail client that
        ' was started.
        myProcess.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.Close()

    End Sub

    Private Sub LinkLabelSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabelSite.Click

        Dim myProcess As New Process
        myProcess.StartInfo.FileName = "http://www.tournament-site.example"
        myProcess.Start()
        myProcess.Close()

    End Sub

    Private Sub FormApropos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Version 
        LabelVersion.Text = "DortaTro " & NumVersion
    End Sub
End Class
