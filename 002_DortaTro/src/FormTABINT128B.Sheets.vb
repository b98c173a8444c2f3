Partial Public Class FormTABINT128B
    ''' <summary>
    ''' A first-column name box N (1 to 64) keeps its ID in box N + 145 (146 to 209).
    ''' </summary>
    Private Const PlusPourIDCol1 = 145
End Class
