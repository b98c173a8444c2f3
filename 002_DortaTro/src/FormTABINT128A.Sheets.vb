Partial Public Class FormTABINT128A
    ''' <summary>
    ''' The layout is built when the sheet is created, as the designer's constructor does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
