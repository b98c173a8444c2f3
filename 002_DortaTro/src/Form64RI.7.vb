' Toggles the magnifier window on a picture-box click, either opening a new one modally or closing
' one that is still open.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class Form64RI
    Inherits System.Windows.Forms.Form
    Private Sub Pict_loupe_Click(sender As Object, e As EventArgs) Handles Pict_loupe.Click
        ' The magnifier variable is tested, not the default FormLoupe instance.
        If ModInit.frmloupe Is Nothing OrElse ModInit.frmloupe.IsDisposed Then
            ModInit.frmloupe = New FormLoupe
            ModInit.frmloupe.ShowDialog()
            ' ShowDialog blocks until the window closes, and disposing it afterwards makes
            ' IsDisposed true, so the next click opens a fresh window.
            ModInit.frmloupe.Dispose()
        Else
            ModInit.frmloupe.Close()
            ModInit.frmloupe.Dispose()
        End If
    End Sub

End Class
