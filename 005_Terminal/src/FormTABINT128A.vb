Imports System.Drawing.Printing
Partial Public Class FormTABINT128A
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Rows are {position, code}: 124 rows, positions 1 to 124 in order, so the row index is
    ''' position - 1. Two neighbouring positions share a code, giving code = 65 + (position - 1) \
    ''' 2. For example, positions 1 and 2 give 65, 9 gives 69, and 123 and 124 give 126. Valid row
    ''' indexes are 0 to 123, and GetLength(0) is 124. Keep the pairs in step if rows are added or
    ''' reordered, because lookups by index depend on this layout.
    ''' </summary>
    Private TbDestDuDblClic(,) As Integer = {
                                        {1, 65},
                                        {2, 65},
                                        {3, 66},
                                        {4, 66},
                                        {5, 67},
                                        {6, 67},
                                        {7, 68},
                                        {8, 68},
                                        {9, 69},
                                        {10, 69},
                                        {11, 70},
                                        {12, 70},
                                        {13, 71},
                                        {14, 71},
                                        {15, 72},
                                        {16, 72},
                                        {17, 73},
                                        {18, 73},
                                        {19, 74},
                                        {20, 74},
                                        {21, 75},
                                        {22, 75},
                                        {23, 76},
                                        {24, 76},
                                        {25, 77},
                                        {26, 77},
                                        {27, 78},
                                        {28, 78},
                                        {29, 79},
                                        {30, 79},
                                        {31, 80},
                                        {32, 80},
                                        {33, 81},
                                        {34, 81},
                                        {35, 82},
                                        {36, 82},
                                        {37, 83},
                                        {38, 83},
                                        {39, 84},
                                        {40, 84},
                                        {41, 85},
                                        {42, 85},
                                        {43, 86},
                                        {44, 86},
                                        {45, 87},
                                        {46, 87},
                                        {47, 88},
                                        {48, 88},
                                        {49, 89},
                                        {50, 89},
                                        {51, 90},
                                        {52, 90},
                                        {53, 91},
                                        {54, 91},
                                        {55, 92},
                                        {56, 92},
                                        {57, 93},
                                        {58, 93},
                                        {59, 94},
                                        {60, 94},
                                        {61, 95},
                                        {62, 95},
                                        {63, 96},
                                        {64, 96},
                                        {65, 97},
                                        {66, 97},
                                        {67, 98},
                                        {68, 98},
                                        {69, 99},
                                        {70, 99},
                                        {71, 100},
                                        {72, 100},
                                        {73, 101},
                                        {74, 101},
                                        {75, 102},
                                        {76, 102},
                                        {77, 103},
                                        {78, 103},
                                        {79, 104},
                                        {80, 104},
                                        {81, 105},
                                        {82, 105},
                                        {83, 106},
                                        {84, 106},
                                        {85, 107},
                                        {86, 107},
                                        {87, 108},
                                        {88, 108},
                                        {89, 109},
                                        {90, 109},
                                        {91, 110},
                                        {92, 110},
                                        {93, 111},
                                        {94, 111},
                                        {95, 112},
                                        {96, 112},
                                        {97, 113},
                                        {98, 113},
                                        {99, 114},
                                        {100, 114},
                                        {101, 115},
                                        {102, 115},
                                        {103, 116},
                                        {104, 116},
                                        {105, 117},
                                        {106, 117},
                                        {107, 118},
                                        {108, 118},
                                        {109, 119},
                                        {110, 119},
                                        {111, 120},
                                        {112, 120},
                                        {113, 121},
                                        {114, 121},
                                        {115, 122},
                                        {116, 122},
                                        {117, 123},
                                        {118, 123},
                                        {119, 124},
                                        {120, 124},
                                        {121, 125},
                                        {122, 125},
                                        {123, 126},
                                        {124, 126}
                                       }

    ''' <summary>
    ''' Field initializers run after the base constructor and before this body, so the table is
    ''' already filled when InitializeComponent builds the form.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        'The follow-the-file timer: DortaTro's layout, linked for InitializeComponent, creates none.
        components = New System.ComponentModel.Container()
        Timer1 = New System.Windows.Forms.Timer(components)
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if releasing the components
        ' throws.
        Try
            ' When disposing is False, the call comes from finalization and managed objects must
            ' not be touched. components stays Nothing when the form holds no container-owned
            ' components, so the check avoids a NullReferenceException.
            If disposing AndAlso components IsNot Nothing Then
                ' This releases every component registered in the container, such as timers and
                ' tooltips, that would otherwise keep their resources.
                components.Dispose()
            End If
        Finally
            ' This must always run, whatever disposing is, so the window handle and the base
            ' form's resources are released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
