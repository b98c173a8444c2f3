Imports System.Windows.Forms

' Test helper: answers the modal message boxes a job shows, so that a run has no user to wait for.
Public Module Dialogs
    Public Shown As New List(Of String)

    Public Sub AnswerDialogs(action As Action)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.Modal Then
                                       Dim msg = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                       Shown.Add(f.Text & "|" & If(msg Is Nothing, "", CStr(msg.GetValue(f))))
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
    End Sub
End Module
