' About dialog: loading it fills a version label and a description whose language depends on
' Langue, two link labels pass a mail or web address to the shell, and a button closes the form.
Imports System.Windows.Forms

Public Class FrmApropos


   
    Private Sub LinkLabelMail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelMail.LinkClicked
        ' The address is passed as FileName so the shell opens the system's default handler for
        ' it; Close only releases this Process object, not the launched program.
        Dim P As New System.Diagnostics.Process()
        P.StartInfo.FileName = "mailto:jdupont@mail.example"
        P.Start()
        P.Close()
    End Sub

  
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub LinkLabelSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabelSite.Click
        Dim P As New System.Diagnostics.Process()
        P.StartInfo.FileName = "http://www.competition-tools.example"
        P.Start()
        P.Close()
    End Sub

  
    Private Sub FrmApropos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LabelVersion.Text = "Dispatch 2.2"

        ' Only "FR" or "fr" selects French; any other value, such as "Fr", falls to English.
        Select Case Langue
            Case "FR", "fr"
                Label1.Text = "Est un des utilitaires gratuits accompagnant 'DortaTro' le logiciel de gestion des compétitions Judo, Jujitsu, Ne Waza "
            Case Else
                Label1.Text = "Is a free utility that accompanies 'DortaTro'  the software for management of Judo, Jujitsu, Ne Waza competitions"
        End Select

    End Sub

    Private Sub LabelVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelVersion.Click

    End Sub
End Class
