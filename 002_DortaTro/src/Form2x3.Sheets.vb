Partial Public Class Form2x3
    ''' <summary>
    ''' The layout is built when the sheet is created, as the designer's constructor does. The
    ''' bouts of the two pools of 3 (rows of the print's Poule3ABReport): pool A is boxes 1 to 3
    ''' as in Form3, pool B boxes 100, 102 and 103 with their victory boxes from 82 and points
    ''' boxes from 88; one results row per bout.
    ''' </summary>
    Public Sub New()
        Poule3ABAvanceText = New Integer(,) {{1, 2, 7, 12, 37, 42}, {3, 1, 17, 8, 47, 38}, {2, 3, 13, 18, 43, 48},
                                             {100, 102, 82, 84, 88, 90}, {103, 100, 86, 83, 92, 89}, {102, 103, 85, 87, 91, 93}}
        Tab2x3DRresults = New String(5, 5) {}
        InitializeComponent()
    End Sub
End Class
