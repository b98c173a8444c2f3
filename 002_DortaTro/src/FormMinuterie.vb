' Runs a countdown rest timer. Load picks the starting seconds and shows them in Label1 as minutes
' and seconds, and the buttons start, reset or adjust the time by 30 seconds. Once started, Timer1
' ticks every second. The remaining time lives only in Label1's text, which each tick parses,
' decrements and writes back while the progress bar steps by one. At zero the timer stops, a
' system sound plays and the window closes.
Imports System.Math
Public Class FormMinuterie

    Private hr, min, seg, mil As Integer
    Private Timer As DateTime
    Public intTempsSec As Integer = 30 'Défaut 30s

    Private strT As String

    Private Sub InitMinuteur()
        ' A nonzero TempsReposAprèsHikiwake keeps the value Load copied. Otherwise Load's value is
        ' replaced by a duration chosen from gTab(5), with 180 for any other code.
        If TempsReposAprèsHikiwake <> 0 Then
        Else
            Select Case Moduletestparam.gTab(5)
                Case "1" 'JSC
                    intTempsSec = JudoTempsCombat
                Case "2" 'Ne (8 min)
                    intTempsSec = 480
                Case "3" 'HF
                    intTempsSec = FightTempsCombat
                Case "4" 'Newaza
                    intTempsSec = NewazaTpsCombat
                Case Else
                    intTempsSec = 180
            End Select
        End If
        Label1.Text = ConvTpsIntSecToMinSecStr(intTempsSec)
    End Sub
    Private Function ConvTpsIntSecToMinSecStr(ByVal ss As Integer) As String
        Dim xeMin, xeSec As Integer
        Dim Strmin As String = "00"
        ' Seconds are zero-padded but minutes are not, so 125 gives "2:05".
        xeMin = Math.DivRem(ss, 60, xeSec)
        Strmin = xeMin.ToString
        Dim StrSec As String = Val(xeSec)
        If Len(StrSec) = 1 Then StrSec = "0" & StrSec
        Return (Strmin & ":" & StrSec)
    End Function
    Private Function ConvTpsIntSecToStr(ByVal ss As Integer) As String
        Dim xeMin, xeSec As Integer
        Dim StrHr As String = "00"
        ' This builds "00:MM:SS" from intTempsSec, so 90 gives "00:01:30". The comparisons with 0
        ' turn the strings into numbers, so a zero part stays "0": 120 gives "00:02:0".
        xeMin = Math.DivRem(intTempsSec, 60, xeSec)
        Dim StrMin As String, StrSec As String
        If xeMin + xeSec = 0 Then
            Dim strRetour As String = "00:00:00"
            Return strRetour
        End If
        StrMin = xeMin.ToString
        StrSec = xeSec.ToString
        If Len(StrSec) = 1 And StrSec <> 0 Then StrSec = "0" & xeSec.ToString
        If Len(StrSec) = 2 And StrSec <> 0 Then StrSec = xeSec.ToString


        If Len(StrMin) = 1 And StrMin <> 0 Then StrMin = "0" & xeMin.ToString
        If Len(StrMin) = 2 And StrMin <> 0 Then StrMin = xeMin.ToString

        Return (StrHr & ":" & StrMin & ":" & StrSec)
    End Function
    
    Private Sub LanceMinuterie()
        Try
            ' The DateTime only splits the string into parts. A string that fails to parse, such
            ' as minutes above 59, reaches the Catch before Timer1 starts.
            Timer = Convert.ToDateTime(ConvTpsIntSecToStr(intTempsSec))

            hr = Timer.Hour
            min = Timer.Minute
            seg = Timer.Second
            mil = Timer.Millisecond
            Timer1.Start()
            ProgressBar1.Maximum = intTempsSec
            ProgressBar1.Step = 1
            ProgressBar1.Minimum = 0
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFermer.Click
        Me.Close()
    End Sub
    Private Sub FormMinuterie_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub FormMinuterie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = TabLangCur(99)
        ButtonFermer.Text = TabLangCur(5)
        Timer1.Interval = 1000 'tous les 1000 ms
        'Test si c'est Hikiwaké...
        If TempsReposAprèsHikiwake <> 0 Then
            intTempsSec = TempsReposAprèsHikiwake
        Else
            intTempsSec = 60
        End If
        InitMinuteur()
    End Sub


    Private Function convertMMSStoIntSec(ByVal MMSS As String) As Integer

        Dim min, sec As Integer
        ' The text needs at least one colon, and only the first two parts are read. So "1:5" gives
        ' 65, but "00:01:30" gives 1.
        Dim t() As String = Split(MMSS, ":")
        min = Val(t(0))
        sec = Val(t(1))
        Return min * 60 + sec
    End Function

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' "1:30" reads as 90 and is written back as "1:29". The label and bar still update after
        ' Close.
        Dim a As Integer = convertMMSStoIntSec(Label1.Text)
        a -= 1
        If a <= 0 Then
            Timer1.Stop()
            Label1.ForeColor = Color.Red
            System.Media.SystemSounds.Asterisk.Play()
            Close()
        End If
        Label1.Text = ConvTpsIntSecToMinSecStr(a)
        ProgressBar1.Increment(ProgressBar1.Step)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Label1.ForeColor = Color.Green
        Label1.Text = ConvTpsIntSecToStr(intTempsSec)
        ButtonFermer.Enabled = True
        Timer1.Stop()
        Timer = Convert.ToDateTime(ConvTpsIntSecToStr(intTempsSec))

        hr = Timer.Hour
        min = Timer.Minute
        seg = Timer.Second
        ProgressBar1.Value = 0
        ' This replaces the text set above with unpadded parts: 65 seconds shows "1:5", which
        ' still parses as 65.
        Label1.Text = Convert.ToString(min) & ":" & Convert.ToString(seg)

        ProgressBar1.Step = 1
        ProgressBar1.Maximum = (min * 60) + seg + (hr * 60 * 60)
        ProgressBar1.Minimum = 0
    End Sub


    Private Sub ButtonPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlus.Click
        ' This adds 30 to both the start value and the shown time. ButtonMoins subtracts 30,
        ' clamping both at 0.
        intTempsSec += 30 : Label1.Text = ConvTpsIntSecToMinSecStr(convertMMSStoIntSec(Label1.Text) + 30)
    End Sub

    Private Sub ButtonDémarrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDémarrer.Click
        LanceMinuterie()
    End Sub

    Private Sub ButtonMoins_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMoins.Click
        intTempsSec = Max(0, intTempsSec - 30) : Label1.Text = ConvTpsIntSecToMinSecStr(Max(0, convertMMSStoIntSec(Label1.Text) - 30))
    End Sub
End Class
