Public Class Form1

    Dim CheminComputer As String
    Dim CheminClé As String
    Dim Délai As Integer
    Dim MessageErreur As String
    Dim MessageInitError As String = "Please select a valid path!"
    Dim MessageRunError As String = "Error: unable to access the selected paths "


    ' FONCTION SUBS ******************* FONCTION SUBS ******************* FONCTION SUBS ******************* FONCTION SUBS **************

    ' Subroutine or method to effected backups of the files
    Public Shared Sub CopyDirectory(ByVal sourcePath As String, ByVal destinationPath As String)
        CopyDirectory(New System.IO.DirectoryInfo(sourcePath), New System.IO.DirectoryInfo(destinationPath))
    End Sub

    Private Shared Sub CopyDirectory(ByVal source As System.IO.DirectoryInfo, ByVal destination As System.IO.DirectoryInfo)
        destination.Create()
        ' Only files directly in the source folder are copied; subfolders are not visited.
        For Each file As System.IO.FileInfo In source.GetFiles()
            ' The following line of code make copies of only files with the .chp extension (no extension ".chp" = no copy)
            If String.Equals(My.Computer.FileSystem.GetFileInfo(file.Name).Extension, ".chp", StringComparison.OrdinalIgnoreCase) Then
                ' Overwriting lets each pass replace the previous copy.
                file.CopyTo(System.IO.Path.Combine(destination.FullName, file.Name), True)
            End If
        Next
    End Sub

    ' FONCTION METHODES ****************** FONCTION METHODES ****************** FONCTION METHODES ****************** FONCTION METHODES *******



    ' *** BUTTON1 CLICK FOLDER***
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
        FolderBrowserDialog1.ShowDialog()
        CheminComputer = FolderBrowserDialog1.SelectedPath
        LabPathOrdinateur.Text = CheminComputer
    End Sub


    ' *** BUTTON2 CLICK UBS PLUG***
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
        FolderBrowserDialog1.ShowDialog()
        CheminClé = FolderBrowserDialog1.SelectedPath
        LabPathClé.Text = CheminClé
    End Sub

    ' *** BUTTON3 CLICK GO ***
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButGO.Click
        ' The button text is the run state: "Stop" means the timer is running, and the tick
        ' handler sets it back to "Go!".
        If ButGO.Text = "Stop" Then
            Timer1.Stop()
            ProgressBar1.Visible = False
            Label6.Visible = False
            ButGO.Text = "Go!"
        Else
            ' An unchosen, empty path fails this check.
            If My.Computer.FileSystem.DirectoryExists(CheminComputer) = False Then
                MsgBox(MessageErreur)
                Exit Sub
            End If
            If My.Computer.FileSystem.DirectoryExists(CheminClé) = False Then
                MsgBox(MessageErreur)
                Exit Sub
            End If
            CopyDirectory(CheminComputer, CheminClé)
            LabLastBackup.Text = "Last backup: " + My.Computer.Clock.LocalTime.ToLocalTime.ToString
            Timer1.Start()
            ProgressBar1.Visible = True
            Label6.Visible = True
            ButGO.Text = "Stop"
        End If
    End Sub

    ' *** TRACKBAR TIMER CONTROL ***
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        Délai = TrackBar1.Value
        ' The slider runs from 1 to 5, so the interval is 30000 to 150000 ms; for example, 3 gives
        ' 90000 ms, shown as 1'30".
        Timer1.Interval = 30000 * Délai
    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' INITIALISATION OF VARIABLES
        MessageErreur = MessageInitError
        ' Value 1 matches the 30000 ms interval set below until the user moves the slider.
        TrackBar1.Value = 1
        AddHandler Timer1.Tick, AddressOf MyTimerEvent
        ' ************************** >< ******************************
        Timer1.Interval = 30000
        ' 30 seconds = 30000 ms
        ' 60 seconds = 60000 ms
        ' 90 seconds = 90000 ms
        ' etc...
    End Sub

    Private Sub MyTimerEvent(ByVal myObject As Object, ByVal myEventArgs As EventArgs)

        ' From the first tick on, Go's path checks also show this run-time message instead of the
        ' initial one.
        MessageErreur = MessageRunError

        ' Each tick rechecks only the backup location; if it is gone, or the copy fails, the cycle
        ' stops and the controls are reset as Stop does.
        If My.Computer.FileSystem.DirectoryExists(CheminClé) = False Then
            Timer1.Stop()
            ButGO.Text = "Go!"
            ProgressBar1.Visible = False
            Label6.Visible = False
            MsgBox(MessageErreur)
        Else
            Try
                CopyDirectory(CheminComputer, CheminClé)
                LabLastBackup.Text = "Last backup: " + My.Computer.Clock.LocalTime.ToLocalTime.ToString
            Catch ex As System.IO.IOException
                Timer1.Stop()
                ButGO.Text = "Go!"
                ProgressBar1.Visible = False
                Label6.Visible = False
                MsgBox(MessageErreur)
            End Try
        End If
    End Sub

End Class
