' Part of the main form that closes the application, shows a ten-entry string table as the text of
' a control, lets the user pick a .prp file and compares two string arrays. The file picker keeps
' the last chosen file in the registry so the next dialog opens in that folder.
Partial Public Class Ecran
    Inherits System.Windows.Forms.Form

    ' 8 labels non répétitifs

    ' 8 labels répétitifs

    ' 8 labels répétitifs

    ' 8 labels non répétitifs

    ' 8 labels répétitifs

    Private Function FormateCHà42SiTapisSupà3(ByVal CH As String) As Object
        ' ChoixNTapis values 1 to 3 leave the string untouched. Any other value keeps only the
        ' first 43 characters, so a 50-character string becomes 43.
        Select Case ChoixNTapis
            Case 1, 2, 3
                Return CH
            Case Else
                Return Mid(CH, 1, 43)
        End Select
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The timer is disposed before the form closes and End ends the process.
        aTimer.Dispose()
        Me.Close()
        End
    End Sub

    Private Sub AfficheTable(ByVal sender As Object, ByVal Table() As String)
        ' sender is late-bound, so the control only needs a text property. Table must hold at
        ' least ten entries (indexes 0 to 9).
        sender.text = (Table(0) & vbCr & vbCr & "- - - - - - - - - - - - - - - - - - - - - - - - - - - - - -" & vbCr &
                              Table(1) & vbCr &
                               Table(2) & vbCr &
                               Table(3) & vbCr & "- - - - - - - - - - - - - - - - - - - - - - - - - - - - - -" & vbCr &
                               Table(4) & vbCr &
                               Table(5) & vbCr &
                               Table(6) & vbCr & "- - - - - - - - - - - - - - - - - - - - - - - - - - - - - -" & vbCr &
                               Table(7) & vbCr &
                               Table(8) & vbCr &
                               Table(9))
    End Sub

    Function CherchFich() As String
        Dim OpenFileDialog1 As New OpenFileDialog
        Dim DFich As String
        DFich = My.Computer.Registry.GetValue(MonRegistre, "DerFichierPRP", "NoFich")
        ' A missing value comes back as "NoFich". A blank or missing value falls back to the root
        ' of drive C.
        If Trim(DFich) = "" Or DFich = "NoFich" Then
            DFich = "c:\"
        End If
        ' -------- Gestion de la présence d'un PRP -----------

        ' Chercher si fichier PRP présent :

        With OpenFileDialog1
            .InitialDirectory = System.IO.Path.GetDirectoryName(DFich)
            .Filter = "chp files (*.prp)|*.prp"
            .FilterIndex = 2
            .RestoreDirectory = True


            If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Dim Fich As String = .FileName
                ' Sauvegarde dans registre du dernier fichier PRP chargé
                My.Computer.Registry.SetValue(MonRegistre, "DerFichierPRP", Fich, Microsoft.Win32.RegistryValueKind.String)
                Return Fich
            Else
                ' The string "cancel" is the sentinel returned when the dialog is dismissed.
                Return "cancel"
            End If
        End With
    End Function

    Private Function TabEgale(ByVal tb1() As String, ByVal tb2() As String) As Boolean
        Dim i As Integer
        ' The loop runs over tb1's bounds only, so tb2 must be at least as long and its extra
        ' entries are ignored. An empty tb1 returns True.
        For i = 0 To UBound(tb1)
            If tb1(i) <> tb2(i) Then Return False
        Next
        Return True
    End Function
End Class
