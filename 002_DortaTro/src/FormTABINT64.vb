' Holds the fixed data behind a Windows Forms window: two integer tables that describe how
' numbered slots combine, a string grid for results, and the standard dispose handling. Each row
' of TABINT64AvanceText pairs two slot numbers with the number they lead to. TbDestDuDblClic
' repeats that mapping with one slot per row. The two tables must therefore be edited together.
' The constructor runs InitializeComponent before the form is used.
Imports CrystalDecisions.CrystalReports.Engine
Imports VB = Microsoft.VisualBasic

Partial Public Class FormTABINT64
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The table has 67 rows of five integers (indices 0 to 66). Columns 0 and 1 hold a pair of
    ''' slots and column 2 is the slot they lead to. Column 3 counts up from 218, and column 4 is 0
    ''' except in six rows. Example: row 0 {1, 2, 65, 218, 0} sends slots 1 and 2 to 65, and row 32
    ''' {65, 66, 97, 250, 0} then sends 65 and 66 to 97. Rows from index 60 on are not sorted by
    ''' column 0, so code must not assume ascending order there.
    ''' </summary>
    Protected TABINT64AvanceText(,) As Integer = { _
        {1, 2, 65, 218, 0}, _
        {3, 4, 66, 219, 0}, _
        {5, 6, 67, 220, 0}, _
        {7, 8, 68, 221, 0}, _
        {9, 10, 69, 222, 0}, _
        {11, 12, 70, 223, 0}, _
        {13, 14, 71, 224, 0}, _
        {15, 16, 72, 225, 0}, _
        {17, 18, 73, 226, 0}, _
        {19, 20, 74, 227, 0}, _
        {21, 22, 75, 228, 0}, _
        {23, 24, 76, 229, 0}, _
        {25, 26, 77, 230, 0}, _
        {27, 28, 78, 231, 0}, _
        {29, 30, 79, 232, 0}, _
        {31, 32, 80, 233, 0}, _
        {33, 34, 81, 234, 0}, _
        {35, 36, 82, 235, 0}, _
        {37, 38, 83, 236, 0}, _
        {39, 40, 84, 237, 0}, _
        {41, 42, 85, 238, 0}, _
        {43, 44, 86, 239, 0}, _
        {45, 46, 87, 240, 0}, _
        {47, 48, 88, 241, 0}, _
        {49, 50, 89, 242, 0}, _
        {51, 52, 90, 243, 0}, _
        {53, 54, 91, 244, 0}, _
        {55, 56, 92, 245, 0}, _
        {57, 58, 93, 246, 0}, _
        {59, 60, 94, 247, 0}, _
        {61, 62, 95, 248, 0}, _
        {63, 64, 96, 249, 0}, _
        {65, 66, 97, 250, 0}, _
        {67, 68, 98, 251, 0}, _
        {69, 70, 99, 252, 0}, _
        {71, 72, 100, 253, 0}, _
        {73, 74, 101, 254, 0}, _
        {75, 76, 102, 255, 0}, _
        {77, 78, 103, 256, 0}, _
        {79, 80, 104, 257, 0}, _
        {81, 82, 105, 258, 0}, _
        {83, 84, 106, 259, 0}, _
        {85, 86, 107, 260, 0}, _
        {87, 88, 108, 261, 0}, _
        {89, 90, 109, 262, 0}, _
        {91, 92, 110, 263, 0}, _
        {93, 94, 111, 264, 0}, _
        {95, 96, 112, 265, 0}, _
        {97, 98, 113, 266, 0}, _
        {99, 100, 114, 267, 0}, _
        {101, 102, 115, 268, 0}, _
        {103, 104, 116, 269, 0}, _
        {105, 106, 117, 270, 0}, _
        {107, 108, 118, 271, 0}, _
        {109, 110, 119, 272, 0}, _
        {111, 112, 120, 273, 0}, _
        {113, 114, 121, 274, 128}, _
        {115, 116, 122, 275, 129}, _
        {117, 118, 123, 276, 130}, _
        {119, 120, 124, 277, 131}, _
        {128, 129, 132, 281, 0}, _
        {130, 131, 134, 282, 0}, _
        {121, 122, 125, 278, 135}, _
        {123, 124, 126, 279, 133}, _
        {132, 133, 136, 283, 0}, _
        {134, 135, 137, 284, 0}, _
        {125, 126, 127, 280, 0}}
    ''' <summary>
    ''' This lookup has 134 rows, one for each slot from 1 to 135 except 127, and gives the column-2
    ''' value of the TABINT64AvanceText row holding that slot. For example, {1, 65} and {2, 65}
    ''' mirror row 0, and {121, 125} mirrors the row {121, 122, 125, 278, 135}. Slot 127 appears
    ''' only as a destination, so it has no entry here. The rows are listed in ascending slot order.
    ''' </summary>
    Private TbDestDuDblClic(,) As Integer = { _
        {1, 65}, {2, 65}, _
        {3, 66}, {4, 66}, _
        {5, 67}, {6, 67}, _
        {7, 68}, {8, 68}, _
        {9, 69}, {10, 69}, _
        {11, 70}, {12, 70}, _
        {13, 71}, {14, 71}, _
        {15, 72}, {16, 72}, _
        {17, 73}, {18, 73}, _
        {19, 74}, {20, 74}, _
        {21, 75}, {22, 75}, _
        {23, 76}, {24, 76}, _
        {25, 77}, {26, 77}, _
        {27, 78}, {28, 78}, _
        {29, 79}, {30, 79}, _
        {31, 80}, {32, 80}, _
        {33, 81}, {34, 81}, _
        {35, 82}, {36, 82}, _
        {37, 83}, {38, 83}, _
        {39, 84}, {40, 84}, _
        {41, 85}, {42, 85}, _
        {43, 86}, {44, 86}, _
        {45, 87}, {46, 87}, _
        {47, 88}, {48, 88}, _
        {49, 89}, {50, 89}, _
        {51, 90}, {52, 90}, _
        {53, 91}, {54, 91}, _
        {55, 92}, {56, 92}, _
        {57, 93}, {58, 93}, _
        {59, 94}, {60, 94}, _
        {61, 95}, {62, 95}, _
        {63, 96}, {64, 96}, _
        {65, 97}, {66, 97}, _
        {67, 98}, {68, 98}, _
        {69, 99}, {70, 99}, _
        {71, 100}, {72, 100}, _
        {73, 101}, {74, 101}, _
        {75, 102}, {76, 102}, _
        {77, 103}, {78, 103}, _
        {79, 104}, {80, 104}, _
        {81, 105}, {82, 105}, _
        {83, 106}, {84, 106}, _
        {85, 107}, {86, 107}, _
        {87, 108}, {88, 108}, _
        {89, 109}, {90, 109}, _
        {91, 110}, {92, 110}, _
        {93, 111}, {94, 111}, _
        {95, 112}, {96, 112}, _
        {97, 113}, {98, 113}, _
        {99, 114}, {100, 114}, _
        {101, 115}, {102, 115}, _
        {103, 116}, {104, 116}, _
        {105, 117}, {106, 117}, _
        {107, 118}, {108, 118}, _
        {109, 119}, {110, 119}, _
        {111, 120}, {112, 120}, _
        {113, 121}, {114, 121}, _
        {115, 122}, {116, 122}, _
        {117, 123}, {118, 123}, _
        {119, 124}, {120, 124}, _
        {121, 125}, {122, 125}, _
        {123, 126}, {124, 126}, _
        {125, 127}, {126, 127}, _
        {128, 132}, {129, 132}, _
        {130, 134}, {131, 134}, _
        {132, 136}, {133, 136}, _
        {134, 137}, {135, 137}}
    ''' <summary>
    ''' The upper bounds 67 and 3 give 68 rows of 4 strings each, which is one row more than
    ''' TABINT64AvanceText has.
    ''' </summary>
    Public TABINT64Rresults(67, 3) As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            ' When disposing is False, the call comes from a finalizer, where managed objects must
            ' not be touched, so only the base cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

End Class
