' Partial form class that holds a lookup table of 124 number pairs, a public 68-by-4 string grid,
' and a timer. The constructor builds the designer layout first, then creates the component
' container and attaches the timer to it. Dispose releases that container, which disposes the
' timer with it, before the base form is disposed.
Partial Public Class FormTABINT128B
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Rows pair the numbers 1 to 124 with a value that rises by one every two rows: the value is
    ''' &amp;H41 plus (n - 1) \ 2. For example, n = 5 gives &amp;H41 + 2 = &amp;H43, the same value
    ''' as n = 6.
    ''' </summary>
    Private TbDestDuDblClic(,) As Integer = {{1, &H41}, {2, &H41}, {3, &H42}, {4, &H42}, {5, &H43}, {6, &H43},
                                             {7, &H44}, {8, &H44}, {9, &H45}, {10, &H45}, {11, &H46}, {12, &H46},
                                             {13, &H47}, {14, &H47}, {15, &H48}, {16, &H48}, {17, &H49}, {18, &H49},
                                             {19, &H4A}, {20, &H4A}, {21, &H4B}, {22, &H4B}, {23, &H4C}, {24, &H4C},
                                             {25, &H4D}, {26, &H4D}, {27, &H4E}, {28, &H4E}, {29, &H4F}, {30, &H4F},
                                             {31, &H50}, {32, &H50}, {33, &H51}, {34, &H51}, {35, &H52}, {36, &H52},
                                             {37, &H53}, {38, &H53}, {39, &H54}, {40, &H54}, {41, &H55}, {42, &H55},
                                             {43, &H56}, {44, &H56}, {45, &H57}, {46, &H57}, {47, &H58}, {48, &H58},
                                             {49, &H59}, {50, &H59}, {51, &H5A}, {52, &H5A}, {53, &H5B}, {54, &H5B},
                                             {55, &H5C}, {56, &H5C}, {57, &H5D}, {58, &H5D}, {59, &H5E}, {60, &H5E},
                                             {61, &H5F}, {62, &H5F}, {63, &H60}, {64, &H60}, {65, &H61}, {66, &H61},
                                             {67, &H62}, {68, &H62}, {69, &H63}, {70, &H63}, {71, &H64}, {72, &H64},
                                             {73, &H65}, {74, &H65}, {75, &H66}, {76, &H66}, {77, &H67}, {78, &H67},
                                             {79, &H68}, {80, &H68}, {81, &H69}, {82, &H69}, {83, &H6A}, {84, &H6A},
                                             {85, &H6B}, {86, &H6B}, {87, &H6C}, {88, &H6C}, {89, &H6D}, {90, &H6D},
                                             {91, &H6E}, {92, &H6E}, {93, &H6F}, {94, &H6F}, {95, &H70}, {96, &H70},
                                             {97, &H71}, {98, &H71}, {99, &H72}, {100, &H72}, {101, &H73}, {102, &H73},
                                             {103, &H74}, {104, &H74}, {105, &H75}, {106, &H75}, {107, &H76}, {108, &H76},
                                             {109, &H77}, {110, &H77}, {111, &H78}, {112, &H78}, {113, &H79}, {114, &H79},
                                             {115, &H7A}, {116, &H7A}, {117, &H7B}, {118, &H7B}, {119, &H7C}, {120, &H7C},
                                             {121, &H7D}, {122, &H7D}, {123, &H7E}, {124, &H7E}}
    ''' <summary>
    ''' Both bounds are inclusive, so indexes run from 0 to 67 for rows and from 0 to 3 for columns.
    ''' </summary>
    Public TABINT64Rresults(67, 3) As String

    Public Sub New()
        InitializeComponent()
        'The follow-the-file timer: DortaTro's layout, linked for InitializeComponent, creates none.
        components = New System.ComponentModel.Container()
        ' Passing components registers the timer with the container, so components.Dispose in
        ' Dispose also disposes the timer.
        Timer1 = New System.Windows.Forms.Timer(components)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placing this in Finally lets the base form release its handle even if
            ' components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
