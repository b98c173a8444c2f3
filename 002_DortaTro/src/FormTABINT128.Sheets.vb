''' <summary>
''' Members of FormTABINT128 that its code calls and no file held.
''' </summary>
Partial Public Class FormTABINT128

    ''' <summary>
    ''' The Word side of the 128 print, as AfficheTABWORD does for the smaller tables: the texts of
    ''' every box of the table (TabCtrls128MAB order, from index 1) go to the Word document of the
    ''' 128 table, whose template must be in the Tables folder.
    ''' </summary>
    Private Sub AfficheTABWORD128()
        Dim st As String = My.Application.Info.DirectoryPath & "\Tables"
        If My.Computer.FileSystem.FileExists(st & "\DocTab128.doc") = False Then
            MsgBox(TabLangCur(224) & st & "\DocTab128.doc")
            Exit Sub
        End If
        Dim Textes(UBound(TabCtrls128MAB) + 1) As String
        Dim i As Integer
        For i = 0 To UBound(TabCtrls128MAB)
            Textes(i + 1) = TabCtrls128MAB(i).Text
        Next
        AfficheTABWORD(Textes, 128)
    End Sub

End Class
