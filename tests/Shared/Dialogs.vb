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

    ' Mono's file dialog is a modal form of its own: gives it the path and presses Open (or Save);
    ' False when the form is not a file dialog.
    Public Function AnswerFileDialog(f As Form, fichier As String) As Boolean
        Dim all = Descendants(f).ToList()
        Dim nom = all.OfType(Of ComboBox).FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown AndAlso c.GetType() Is GetType(ComboBox))
        Dim ok = all.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Open" OrElse b.Text.Replace("&", "") = "Save")
        If nom Is Nothing OrElse ok Is Nothing Then Return False
        nom.Text = fichier
        ok.PerformClick()
        Return True
    End Function

    Private Function Descendants(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(Descendants(x)))
    End Function
End Module
