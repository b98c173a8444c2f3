' Partial Windows Forms class holding fixed integer lookup tables, a string results grid, and the
' setup and teardown of a timer. TABINT64AvanceText has 67 rows of five integers: two consecutive
' keys, a character code (A to Z, then 91 upward), a second code from 218 upward, and a fifth
' column that is 0 except in five rows. The constructor builds the designer layout first, then a
' component container and a timer registered in it. Dispose frees that container, and with it the
' timer, before the base form is released.
Partial Public Class FormTABINT64
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    Private components As System.ComponentModel.IContainer

    'probabs modifiable
    'plutot individuelle qu'instance 
    Protected TABINT64AvanceText(,) As Integer =
{   {1, 2, AscW("A"), 218, 0}, {3, 4, AscW("B"), 219, 0}, {5, 6, AscW("C"), 220, 0}, {7, 8, AscW("D"), 221, 0}, {9, 10, AscW("E"), 222, 0},
    {11, 12, AscW("F"), 223, 0}, {13, 14, AscW("G"), 224, 0}, {15, 16, AscW("H"), 225, 0}, {17, 18, AscW("I"), 226, 0}, {19, 20, AscW("J"), 227, 0},
    {21, 22, AscW("K"), 228, 0}, {23, 24, AscW("L"), 229, 0}, {25, 26, AscW("M"), 230, 0}, {27, 28, AscW("N"), 231, 0}, {29, 30, AscW("O"), 232, 0},
    {31, 32, AscW("P"), 233, 0}, {33, 34, AscW("Q"), 234, 0}, {35, 36, AscW("R"), 235, 0}, {37, 38, AscW("S"), 236, 0}, {39, 40, AscW("T"), 237, 0},
    {41, 42, AscW("U"), 238, 0}, {43, 44, AscW("V"), 239, 0}, {45, 46, AscW("W"), 240, 0}, {47, 48, AscW("X"), 241, 0}, {49, 50, AscW("Y"), 242, 0},
    {51, 52, AscW("Z"), 243, 0}, {53, 54, 91, 244, 0}, {55, 56, 92, 245, 0}, {57, 58, 93, 246, 0}, {59, 60, 94, 247, 0},
    {61, 62, 95, 248, 0}, {63, 64, 96, 249, 0}, {65, 66, 97, 250, 0}, {67, 68, 98, 251, 0}, {69, 70, 99, 252, 0},
    {71, 72, 100, 253, 0}, {73, 74, 101, 254, 0}, {75, 76, 102, 255, 0}, {77, 78, 103, 256, 0}, {79, 80, 104, 257, 0},
    {81, 82, 105, 258, 0}, {83, 84, 106, 259, 0}, {85, 86, 107, 260, 0}, {87, 88, 108, 261, 0}, {89, 90, 109, 262, 0},
    {91, 92, 110, 263, 0}, {93, 94, 111, 264, 0}, {95, 96, 112, 265, 0}, {97, 98, 113, 266, 0}, {99, 100, 114, 267, 0},
    {101, 102, 115, 268, 0}, {103, 104, 116, 269, 0}, {105, 106, 117, 270, 0}, {107, 108, 118, 271, 0}, {109, 110, 119, 272, 0},
    {111, 112, 120, 273, 0}, {113, 114, 121, 274, 128}, {115, 116, 122, 275, 129}, {117, 118, 123, 276, 130}, {119, 120, 124, 277, 131},
    {128, 129, 132, 281, 0}, {130, 131, 134, 282, 0}, {121, 122, 125, 278, 135}, {123, 124, 126, 279, 133}, {132, 133, 136, 283, 0},
    {134, 135, 137, 284, 0}, {125, 126, 127, 280, 0}}

    ''' <summary>
    ''' Flattened form of the first three columns of TABINT64AvanceText: each key maps alone to that
    ''' row's character code. For example, 1 and 2 both give AscW("A") = 65, and 128 and 129 both
    ''' give 132. That makes 134 pairs for 67 rows, and key 127 appears in neither table.
    ''' </summary>
    Private TbDestDuDblClic(,) As Integer = {{1, AscW("A")}, {2, AscW("A")}, {3, AscW("B")}, {4, AscW("B")}, {5, AscW("C")}, {6, AscW("C")},
        {7, AscW("D")}, {8, AscW("D")}, {9, AscW("E")}, {10, AscW("E")}, {11, AscW("F")}, {12, AscW("F")}, {13, AscW("G")}, {14, AscW("G")}, {15, AscW("H")},
        {16, AscW("H")}, {17, AscW("I")}, {18, AscW("I")}, {19, AscW("J")}, {20, AscW("J")}, {21, AscW("K")}, {22, AscW("K")}, {23, AscW("L")}, {24, AscW("L")},
        {25, AscW("M")}, {26, AscW("M")}, {27, AscW("N")}, {28, AscW("N")}, {29, AscW("O")}, {30, AscW("O")}, {31, AscW("P")}, {32, AscW("P")}, {33, AscW("Q")},
        {34, AscW("Q")}, {35, AscW("R")}, {36, AscW("R")}, {37, AscW("S")}, {38, AscW("S")}, {39, AscW("T")}, {40, AscW("T")}, {41, AscW("U")}, {42, AscW("U")},
        {43, AscW("V")}, {44, AscW("V")}, {45, AscW("W")}, {46, AscW("W")}, {47, AscW("X")}, {48, AscW("X")}, {49, AscW("Y")}, {50, AscW("Y")}, {51, AscW("Z")},
        {52, AscW("Z")}, {53, 91}, {54, 91}, {55, 92}, {56, 92}, {57, 93}, {58, 93}, {59, 94}, {60, 94},
        {61, 95}, {62, 95}, {63, 96}, {64, 96}, {65, 97}, {66, 97}, {67, 98}, {68, 98}, {69, 99},
        {70, 99}, {71, 100}, {72, 100}, {73, 101}, {74, 101}, {75, 102}, {76, 102}, {77, 103}, {78, 103},
        {79, 104}, {80, 104}, {81, 105}, {82, 105}, {83, 106}, {84, 106}, {85, 107}, {86, 107}, {87, 108},
        {88, 108}, {89, 109}, {90, 109}, {91, 110}, {92, 110}, {93, 111}, {94, 111}, {95, 112}, {96, 112},
        {97, 113}, {98, 113}, {99, 114}, {100, 114}, {101, 115}, {102, 115}, {103, 116}, {104, 116},
        {105, 117}, {106, 117}, {107, 118}, {108, 118}, {109, 119}, {110, 119}, {111, 120}, {112, 120},
        {113, 121}, {114, 121}, {115, 122}, {116, 122}, {117, 123}, {118, 123}, {119, 124}, {120, 124},
        {121, 125}, {122, 125}, {123, 126}, {124, 126}, {125, 127}, {126, 127}, {128, 132}, {129, 132},
        {130, 134}, {131, 134}, {132, 136}, {133, 136}, {134, 137}, {135, 137}}

    ''' <summary>
    ''' Bounds are inclusive in Visual Basic, so this is 68 rows by 4 columns, one row more than
    ''' TABINT64AvanceText holds.
    ''' </summary>
    Public TABINT64Rresults(67, 3) As String

    ''' <summary>
    ''' InitializeComponent runs first so the designer controls exist before the container and timer
    ''' are set up.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        'The follow-the-file timer: DortaTro's layout, linked for InitializeComponent, creates none.
        components = New System.ComponentModel.Container()
        ' Passing components to the constructor adds the timer to that container, so
        ' components.Dispose releases it without a separate call.
        Timer1 = New System.Windows.Forms.Timer(components)
    End Sub

    ''' <summary>
    ''' Marks the method as non-user code, so the debugger steps over it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form dispose even if releasing the container throws.
        Try
            ' When disposing is False the call comes from finalization, and managed components are
            ' left alone. The Nothing check covers a form whose constructor failed before the
            ' container was assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs on both paths and always gets the original disposing flag.
            MyBase.Dispose(disposing)
        End Try
    End Sub

#Disable Warning BC42105 ' "L'instruction Function ne peut pas se terminer par un chemin d'accès d'exécution qui retourne une valeur"
End Class
#Enable Warning BC42105 ' "L'instruction Function ne peut pas se terminer par un chemin d'accès d'exécution qui retourne une valeur"
