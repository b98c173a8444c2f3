Partial Public Class FormTABINT16
    ''' <summary>
    ''' The layout is built when the sheet is created, after the tables of its bouts and of its
    ''' double-clicks (the values of Terminal's FormTABINT16, the same sheet): one row per bout,
    ''' red box, white box, winner box, score box, loser box; and (double-clicked box, box
    ''' that receives its text).
    ''' </summary>
    Public Sub New()
        TABINT16AvanceText = New Integer(,) {{1, 2, 17, 74, 0}, {3, 4, 18, 75, 0}, {5, 6, 19, 76, 0}, {7, 8, 20, 77, 0}, {9, 10, 21, 78, 0}, {11, 12, 22, 79, 0}, {13, 14, 23, 80, 0}, {15, 16, 24, 81, 0}, {17, 18, 25, 82, 32}, {19, 20, 26, 83, 33}, {21, 22, 27, 84, 34}, {23, 24, 28, 85, 35}, {32, 33, 36, 89, 0}, {34, 35, 38, 90, 0}, {25, 26, 29, 86, 39}, {27, 28, 30, 87, 37}, {36, 37, 40, 91, 0}, {38, 39, 41, 92, 0}, {29, 30, 31, 88, 0}}
        TbDestDuDblClic = New Integer(,) {{1, 17}, {2, 17}, {3, 18}, {4, 18}, {5, 19}, {6, 19}, {7, 20}, {8, 20}, {9, 21}, {10, 21}, {11, 22}, {12, 22}, {13, 23}, {14, 23}, {15, 24}, {16, 24}, {17, 25}, {18, 25}, {19, 26}, {20, 26}, {21, 27}, {22, 27}, {23, 28}, {24, 28}, {25, 29}, {26, 29}, {27, 30}, {28, 30}, {29, 31}, {30, 31}, {32, 36}, {33, 36}, {34, 38}, {35, 38}, {36, 40}, {37, 40}, {38, 41}, {39, 41}}
        TABINT16Rresults = New String(19, 3) {}
        InitializeComponent()
    End Sub
End Class
