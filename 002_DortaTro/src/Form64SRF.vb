' Holds the fields, lookup tables and lifecycle code of a Windows Forms dialog that imports Office
' Interop and Crystal Reports namespaces. It declares its controls, two parallel integer tables of
' 71 rows by four columns, and a companion Form64SRFrep instance created along with the form.
' Construction runs the designer's InitializeComponent, and disposal releases the designer's
' component container before handing off to the base form.
Imports Microsoft.Office.Interop
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class Form64SRF
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause attach to this control's events, and Friend
    ''' makes the control reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents ButRéseau As System.Windows.Forms.Button
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TextBox197 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox198 As System.Windows.Forms.TextBox
    Friend WithEvents Pict_loupe As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Zero-based 71-by-4 table with the same shape as Tab64SRFreport. In rows 0 to 61 the columns
    ''' follow 2i+1, 2i+2, 65+i and 128+i; for example, row 3 is {7, 8, 68, 131}. Rows 62 to 69
    ''' break that pattern by restarting the pairs at 1 and 2, and row 70 closes the table with
    ''' {125, 126, 127, 190}.
    ''' </summary>
    Dim Tab64SRFAvanceText(,) As Integer = { _
        {1, 2, 65, 128}, _
        {3, 4, 66, 129}, _
        {5, 6, 67, 130}, _
        {7, 8, 68, 131}, _
        {9, 10, 69, 132}, _
        {11, 12, 70, 133}, _
        {13, 14, 71, 134}, _
        {15, 16, 72, 135}, _
        {17, 18, 73, 136}, _
        {19, 20, 74, 137}, _
        {21, 22, 75, 138}, _
        {23, 24, 76, 139}, _
        {25, 26, 77, 140}, _
        {27, 28, 78, 141}, _
        {29, 30, 79, 142}, _
        {31, 32, 80, 143}, _
        {33, 34, 81, 144}, _
        {35, 36, 82, 145}, _
        {37, 38, 83, 146}, _
        {39, 40, 84, 147}, _
        {41, 42, 85, 148}, _
        {43, 44, 86, 149}, _
        {45, 46, 87, 150}, _
        {47, 48, 88, 151}, _
        {49, 50, 89, 152}, _
        {51, 52, 90, 153}, _
        {53, 54, 91, 154}, _
        {55, 56, 92, 155}, _
        {57, 58, 93, 156}, _
        {59, 60, 94, 157}, _
        {61, 62, 95, 158}, _
        {63, 64, 96, 159}, _
        {65, 66, 97, 160}, _
        {67, 68, 98, 161}, _
        {69, 70, 99, 162}, _
        {71, 72, 100, 163}, _
        {73, 74, 101, 164}, _
        {75, 76, 102, 165}, _
        {77, 78, 103, 166}, _
        {79, 80, 104, 167}, _
        {81, 82, 105, 168}, _
        {83, 84, 106, 169}, _
        {85, 86, 107, 170}, _
        {87, 88, 108, 171}, _
        {89, 90, 109, 172}, _
        {91, 92, 110, 173}, _
        {93, 94, 111, 174}, _
        {95, 96, 112, 175}, _
        {97, 98, 113, 176}, _
        {99, 100, 114, 177}, _
        {101, 102, 115, 178}, _
        {103, 104, 116, 179}, _
        {105, 106, 117, 180}, _
        {107, 108, 118, 181}, _
        {109, 110, 119, 182}, _
        {111, 112, 120, 183}, _
        {113, 114, 121, 184}, _
        {115, 116, 122, 185}, _
        {117, 118, 123, 186}, _
        {119, 120, 124, 187}, _
        {121, 122, 125, 188}, _
        {123, 124, 126, 189}, _
        {1, 2, 5, 19}, _
        {3, 4, 7, 20}, _
        {5, 6, 9, 21}, _
        {7, 8, 11, 22}, _
        {9, 10, 13, 23}, _
        {11, 12, 15, 24}, _
        {13, 14, 17, 25}, _
        {15, 16, 18, 26}, _
        {125, 126, 127, 190}}

    ''' <summary>
    ''' As a field initializer, this runs after MyBase.New() and before InitializeComponent, so a
    ''' Form64SRFrep instance exists for every Form64SRF built.
    ''' </summary>
    Dim frmRep As New Form64SRFrep

    ''' <summary>
    ''' Also 71 rows by 4 columns, so a row index valid here is valid in Tab64SRFAvanceText. The
    ''' pairs start at 61 and 62 and rise by two per row, and the last column counts up from 201 by
    ''' one. Row 32, {199, 200, 155, 365}, is inserted out of sequence, so rows 33 to 61 sit one
    ''' position later than that stepping would put them. For example, row 33 is {125, 126, 156,
    ''' 233}.
    ''' </summary>
    Dim Tab64SRFreport(,) As Integer = { _
        {61, 62, 199, 201}, _
        {63, 64, 200, 202}, _
        {65, 66, 125, 203}, _
        {67, 68, 126, 204}, _
        {69, 70, 127, 205}, _
        {71, 72, 128, 206}, _
        {73, 74, 129, 207}, _
        {75, 76, 130, 208}, _
        {77, 78, 131, 209}, _
        {79, 80, 132, 210}, _
        {81, 82, 133, 211}, _
        {83, 84, 134, 212}, _
        {85, 86, 135, 213}, _
        {87, 88, 136, 214}, _
        {89, 90, 137, 215}, _
        {91, 92, 138, 216}, _
        {93, 94, 139, 217}, _
        {95, 96, 140, 218}, _
        {97, 98, 141, 219}, _
        {99, 100, 142, 220}, _
        {101, 102, 143, 221}, _
        {103, 104, 144, 222}, _
        {105, 106, 145, 223}, _
        {107, 108, 146, 224}, _
        {109, 110, 147, 225}, _
        {111, 112, 148, 226}, _
        {113, 114, 149, 227}, _
        {115, 116, 150, 228}, _
        {117, 118, 151, 229}, _
        {119, 120, 152, 230}, _
        {121, 122, 153, 231}, _
        {123, 124, 154, 232}, _
        {199, 200, 155, 365}, _
        {125, 126, 156, 233}, _
        {127, 128, 157, 234}, _
        {129, 130, 158, 235}, _
        {131, 132, 159, 236}, _
        {133, 134, 160, 237}, _
        {135, 136, 161, 238}, _
        {137, 138, 162, 239}, _
        {139, 140, 163, 240}, _
        {141, 142, 164, 241}, _
        {143, 144, 165, 242}, _
        {145, 146, 166, 243}, _
        {147, 148, 167, 244}, _
        {149, 150, 168, 245}, _
        {151, 152, 169, 246}, _
        {153, 154, 170, 247}, _
        {155, 156, 171, 248}, _
        {157, 158, 172, 249}, _
        {159, 160, 173, 250}, _
        {161, 162, 174, 251}, _
        {163, 164, 175, 252}, _
        {165, 166, 176, 253}, _
        {167, 168, 177, 254}, _
        {169, 170, 178, 255}, _
        {171, 172, 179, 256}, _
        {173, 174, 180, 257}, _
        {175, 176, 181, 258}, _
        {177, 178, 182, 259}, _
        {179, 180, 183, 260}, _
        {181, 182, 184, 261}, _
        {271, 272, 275, 263}, _
        {273, 274, 277, 264}, _
        {275, 276, 279, 265}, _
        {277, 278, 280, 266}, _
        {279, 281, 283, 267}, _
        {280, 282, 285, 268}, _
        {283, 284, 287, 269}, _
        {285, 286, 288, 270}, _
        {183, 184, 185, 262}}

    ''' <summary>
    ''' New builds the base form first, then the frmRep field, and only then the controls.
    ''' </summary>
    Public Sub New()
        ' Runs the base Form constructor before this class's field initializers and designer
        ' setup.
        MyBase.New()

        ' Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()
    End Sub

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when called from the finalizer, and other managed objects must not be
        ' touched in that case.
        If disposing Then
            ' components stays Nothing if the designer never needed a container, so this check
            ' avoids a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Called outside the If, so the base form always releases its own resources, including the
        ' window handle, in both the Dispose and finalizer paths.
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' Like the fields above, these are declared WithEvents and Friend and are assigned in
    ''' InitializeComponent rather than here.
    ''' </summary>
    Friend WithEvents LabelTableau As System.Windows.Forms.Label
    Friend WithEvents LabRepechage As System.Windows.Forms.Label
    Friend WithEvents ButtonRepêchage As System.Windows.Forms.Button
    Friend WithEvents LabClassement As System.Windows.Forms.Label
    ''' <summary>
    ''' The TextBox191 to TextBox196 fields, together with TextBox197 and TextBox198, are distinct
    ''' from any positions the integer tables might index, because the tables are plain data with no
    ''' link to these names.
    ''' </summary>
    Friend WithEvents TextBox196 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox195 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox194 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox193 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox192 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox191 As System.Windows.Forms.TextBox
    Friend WithEvents LabVainqueur As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
End Class
