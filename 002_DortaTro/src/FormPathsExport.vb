' Lets the user confirm or change the folder holding chp files and the destination folder for PDF
' files, then opens FormSortiesPDF. Load reads the last-used folders from the DerPath and
' DerPathPDF values under MonRegistre into the shared strPathDesSortiesChp and strPathForPDF,
' falling back to the temp directory. Each picture box opens a folder browser and writes the
' chosen folder to the registry at once. OK checks that both shared paths exist before opening the
' PDF form modally and closing this one.
Option Explicit On
Imports System.IO
Imports Microsoft.Win32

Public Class FormPathsExport
    Private chkey As String
    ''' <summary>
    ''' Read once when the form is created; "fr-FR" gets French captions and messages, and any other
    ''' culture gets English.
    ''' </summary>
    Private cult As String = Globalization.CultureInfo.CurrentUICulture.Name

    Private Sub ButtonAnnuler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAnnuler.Click
        Me.Close()
    End Sub
    Private Sub FormPathsExport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Select Case cult
            Case "fr-FR"
                ButtonAnnuler.Text = "Annuler"
                Label1.Text = "Enplacement des fichiers chp"
                Label2.Text = "Destination des fichiers pdf"
            Case Else
                ButtonAnnuler.Text = "Cancel"
                Label1.Text = "Location of chp files"
                Label2.Text = "Destination for pdf files"
        End Select

        ' GetValue returns the "NoPath" default when the value is missing and Nothing when the key
        ' itself is missing, so the If() maps both cases to the same sentinel.
        chkey = If(My.Computer.Registry.GetValue(MonRegistre, "DerPath", "NoPath"), "NoPath")
        ' A stored folder is used as is; only the sentinel falls back to the temp directory.
        If Trim(chkey) <> "NoPath" Then
            strPathDesSortiesChp = chkey
        Else : strPathDesSortiesChp = My.Computer.FileSystem.SpecialDirectories.Temp

        End If
        TextBox1.Text = strPathDesSortiesChp

        chkey = If(My.Computer.Registry.GetValue(MonRegistre, "DerPathPDF", "NoPathPDF"), "NoPathPDF")
        If Trim(chkey) <> "NoPathPDF" Then
            strPathForPDF = chkey
        Else : strPathForPDF = My.Computer.FileSystem.SpecialDirectories.Temp

        End If
        TextBox2.Text = strPathForPDF
        TextBox2.SelectionStart = 0
        ButtonOK.Focus()
        Me.Show()
    End Sub


    Private Sub PictureBoxCHP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxCHP.Click

        ' Preselecting the current folder makes the browser open where the user last was.
        FolderBrowserDialog1.SelectedPath = strPathDesSortiesChp


        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            strPathDesSortiesChp = FolderBrowserDialog1.SelectedPath

            ' Saved as soon as it is picked, so the choice persists even if the form is then
            ' cancelled.
            My.Computer.Registry.SetValue(MonRegistre, "DerPath", strPathDesSortiesChp, RegistryValueKind.String)

            TextBox1.Text = strPathDesSortiesChp
        End If
    End Sub
    Private Sub PictureBoxPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxPDF.Click


        FolderBrowserDialog1.SelectedPath = strPathForPDF

        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            strPathForPDF = FolderBrowserDialog1.SelectedPath

            My.Computer.Registry.SetValue(MonRegistre, "DerPathPDF", strPathForPDF, RegistryValueKind.String)
            TextBox2.Text = strPathForPDF
        End If

    End Sub




    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' These checks read the shared path variables, which change only through the folder
        ' browsers; the chp folder is tested first, and the first missing folder stops the click.
        If Directory.Exists(strPathDesSortiesChp) = True Then

        Else
            Select Case cult
                Case "fr-FR"
                    MsgBox("Le répertoire des fichiers chp n'est pas valide !")
                    TextBox1.SelectAll()
                Case Else
                    MsgBox("folder of chp files not available!")
                    TextBox1.SelectAll()
            End Select
            Exit Sub

        End If

        If Directory.Exists(strPathForPDF) = True Then

        Else
            Select Case cult
                Case "fr-FR"
                    MsgBox("Le répertoire pour la sorties des fichiers PDF n'est pas valide !")
                    TextBox2.SelectAll()
                Case Else
                    MsgBox("folder for PDF files not available!")
                    TextBox2.SelectAll()
            End Select

            Exit Sub

        End If


        ' Shown modally, so this form waits until the PDF form closes, then frees it and closes
        ' itself.
        Dim ListeChp As New FormSortiesPDF
        ListeChp.ShowDialog()
        ListeChp.Dispose()
        Me.Close()
    End Sub
End Class
