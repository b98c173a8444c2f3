Partial Public Class FormTABINT64
    ''' <summary>
    ''' A first-column name box N (1 to 64) keeps its ID in box N + 145 (146 to 209).
    ''' </summary>
    Const PlusPourIDCol1 As Integer = 145
End Class
