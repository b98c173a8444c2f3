Imports System.Reflection

' The jobs of SolmeTia's window, driven through Form1's own handlers.
Public Class Form1Tests

    ''' <summary>
    ''' A GUID in "N" form makes every folder new, so runs never share files.
    ''' </summary>
    Private Shared Function NewDir() As String
        Dim d = Path.Combine(Path.GetTempPath(), "solme_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    ''' <summary>
    ''' Calls a private event handler with the form as sender and EventArgs.Empty.
    ''' </summary>
    Private Shared Sub Invoke(f As SolmeTia.Form1, name As String)
        f.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
    End Sub

    Private Shared Sub SetField(f As SolmeTia.Form1, name As String, value As Object)
        f.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, value)
    End Sub

    <Fact>
    Public Sub CopyDirectory_copies_only_top_level_chp_files_and_overwrites()
        Dim src = NewDir(), dst = NewDir()
        File.WriteAllText(Path.Combine(src, "a.chp"), "new")
        File.WriteAllText(Path.Combine(src, "b.txt"), "x")
        Directory.CreateDirectory(Path.Combine(src, "sub"))
        File.WriteAllText(Path.Combine(src, "sub", "c.chp"), "x")
        File.WriteAllText(Path.Combine(dst, "a.chp"), "old")
        SolmeTia.Form1.CopyDirectory(src, dst)
        Assert.Equal("new", File.ReadAllText(Path.Combine(dst, "a.chp")))
        Assert.False(File.Exists(Path.Combine(dst, "b.txt")))
        Assert.False(Directory.Exists(Path.Combine(dst, "sub")))
    End Sub

    <Fact>
    Public Sub Slider_sets_the_timer_interval()
        Using f As New SolmeTia.Form1
            Invoke(f, "Form1_Load")
            ' After Load the timer runs every 30000 ms; slider value 3 gives 90000 ms.
            Assert.Equal(30000, f.Timer1.Interval)
            f.TrackBar1.Value = 3
            Invoke(f, "TrackBar1_Scroll")
            Assert.Equal(90000, f.Timer1.Interval)
        End Using
    End Sub

    <Fact>
    Public Sub Go_copies_and_starts_then_Stop_halts()
        ' The backup folder sits inside another new folder and is created by the test before the
        ' run.
        Dim src = NewDir(), dst = Path.Combine(NewDir(), "backup")
        Directory.CreateDirectory(dst)
        File.WriteAllText(Path.Combine(src, "cat.chp"), "1")
        Using f As New SolmeTia.Form1
            Invoke(f, "Form1_Load")
            SetField(f, "CheminComputer", src)
            SetField(f, "CheminClé", dst)
            ' The same button both starts and stops: the first click copies, starts the timer and
            ' shows "Stop"; the second click stops the timer and shows "Go!" again.
            Invoke(f, "Button3_Click")
            Assert.True(File.Exists(Path.Combine(dst, "cat.chp")))
            Assert.Equal("Stop", f.ButGO.Text)
            Assert.True(f.Timer1.Enabled)
            Assert.StartsWith("Last backup: ", f.LabLastBackup.Text)
            Invoke(f, "Button3_Click")
            Assert.Equal("Go!", f.ButGO.Text)
            Assert.False(f.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Go_with_a_missing_folder_starts_nothing()
        ' CheminComputer is left as Load sets it, and the test expects that to fail as a source,
        ' so nothing is started.
        Dim dst = NewDir()
        Using f As New SolmeTia.Form1
            Invoke(f, "Form1_Load")
            SetField(f, "CheminClé", dst)
            Dialogs.Shown.Clear()
            Dialogs.AnswerDialogs(Sub() Invoke(f, "Button3_Click"))
            Assert.Contains(Dialogs.Shown, Function(t) t.Contains("Please select a valid path!"))
            Assert.Equal("Go!", f.ButGO.Text)
            Assert.False(f.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Timer_copies_again_and_stops_when_a_folder_is_gone()
        Dim src = NewDir(), dst = NewDir()
        File.WriteAllText(Path.Combine(src, "cat.chp"), "1")
        Using f As New SolmeTia.Form1
            Invoke(f, "Form1_Load")
            SetField(f, "CheminComputer", src)
            SetField(f, "CheminClé", dst)
            ' The timer's handler is called directly instead of waiting for its interval.
            Dim tick = f.GetType().GetMethod("MyTimerEvent", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' The backup folder, then the source folder, is gone at a tick.
            For Each gone In {dst, src}
                ' Button text and timer are restored as a started backup leaves them, since the
                ' previous pass stopped everything.
                f.ButGO.Text = "Stop"
                f.Timer1.Start()
                tick.Invoke(f, {f.Timer1, EventArgs.Empty})
                Assert.True(File.Exists(Path.Combine(dst, "cat.chp")))
                Directory.Delete(gone, True)
                Dialogs.Shown.Clear()
                Dialogs.AnswerDialogs(Sub() tick.Invoke(f, {f.Timer1, EventArgs.Empty}))
                Assert.False(f.Timer1.Enabled)
                Assert.Equal("Go!", f.ButGO.Text)
                Assert.False(f.ProgressBar1.Visible)
                Directory.CreateDirectory(dst)
            Next
            ' Shown is cleared before each failing tick, so this message comes from the pass in
            ' which the source folder is gone.
            Assert.Contains(Dialogs.Shown, Function(t) t.Contains("unable to access"))
        End Using
    End Sub

    <Fact>
    Public Sub CopyDirectory_copies_chp_files_whose_extension_is_in_capitals()
        Dim src = NewDir(), dst = NewDir()
        File.WriteAllText(Path.Combine(src, "Juniors.CHP"), "1")
        SolmeTia.Form1.CopyDirectory(src, dst)
        Assert.True(File.Exists(Path.Combine(dst, "Juniors.CHP")))
    End Sub
End Class
