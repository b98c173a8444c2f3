' Builds two integer lookup tables in the constructor and declares the controls of a Windows Forms
' window; TABINT16AvanceText gets 19 rows of up to five integers, and TbDestDuDblClic gets 38 rows
' that each map a number to a destination. Both tables are filled before InitializeComponent is
' called. The two tables are linked: the values in columns 0 and 1 of a TABINT16AvanceText row
' appear as two consecutive TbDestDuDblClic rows, and their destination is that row's column 2
' value. The class also exposes a public 20-by-4 string grid, TABINT16Rresults. Dispose releases
' the designer's component container and then hands off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormTABINT16
    Inherits System.Windows.Forms.Form

#Region "Variables globales propres à tabint"


    'Constantes privés
    Private Const PlusPourIDCol1 As Integer = 49

    'Variables privées
    Protected TABINT16AvanceText(18, 4) As Integer
    ''' <summary>
    ''' VB array bounds are upper indexes, so this table is 38 rows (0 to 37) by 2 columns. Column 0
    ''' holds the number being looked up and column 1 holds the destination for a double click on
    ''' it. Because the field declares its bounds, the array is allocated before the constructor
    ''' body fills it.
    ''' </summary>
    Dim TbDestDuDblClic(37, 1) As Integer

    'Variable publics
    Public TABINT16Rresults(19, 3) As String

#End Region

#Region "Fenetre tabint"
    ''' <summary>Initialise le formulaire.</summary>
    Public Sub New()

        ' TABINT16AvanceText is declared with bounds (18, 4), so it has 19 rows and 5 columns, and
        ' its field initializer allocates it before this line runs. Rows 0 to 11 follow one
        ' arithmetic rule: column 0 = 2r+1, column 1 = 2r+2, column 2 = 17+r and column 3 = 74+r.
        ' For example, row 5 gets 11, 12, 22 and 79.
        TABINT16AvanceText(0, 0) = 1
        TABINT16AvanceText(0, 1) = 2
        TABINT16AvanceText(0, 2) = 17
        ' Column 3 follows 74+r through row 11, reaching 85.
        TABINT16AvanceText(0, 3) = 74

        ' Row 1 applies the same rule with r = 1, giving 3, 4, 18 and 75.
        TABINT16AvanceText(1, 0) = 3
        TABINT16AvanceText(1, 1) = 4
        TABINT16AvanceText(1, 2) = 18
        TABINT16AvanceText(1, 3) = 75

        TABINT16AvanceText(2, 0) = 5
        TABINT16AvanceText(2, 1) = 6
        TABINT16AvanceText(2, 2) = 19
        TABINT16AvanceText(2, 3) = 76

        TABINT16AvanceText(3, 0) = 7
        TABINT16AvanceText(3, 1) = 8
        TABINT16AvanceText(3, 2) = 20
        TABINT16AvanceText(3, 3) = 77

        ' Row 4 gives 9, 10, 21 and 78, and TbDestDuDblClic rows 8 and 9 send 9 and 10 to that
        ' same 21.
        TABINT16AvanceText(4, 0) = 9
        TABINT16AvanceText(4, 1) = 10
        TABINT16AvanceText(4, 2) = 21
        TABINT16AvanceText(4, 3) = 78

        TABINT16AvanceText(5, 0) = 11
        TABINT16AvanceText(5, 1) = 12
        TABINT16AvanceText(5, 2) = 22
        TABINT16AvanceText(5, 3) = 79

        TABINT16AvanceText(6, 0) = 13
        TABINT16AvanceText(6, 1) = 14
        TABINT16AvanceText(6, 2) = 23
        TABINT16AvanceText(6, 3) = 80

        TABINT16AvanceText(7, 0) = 15
        TABINT16AvanceText(7, 1) = 16
        TABINT16AvanceText(7, 2) = 24
        TABINT16AvanceText(7, 3) = 81

        ' From row 8 on, some rows also fill column 4. Rows that never set it keep the Integer
        ' default of 0, so any reader of column 4 sees 0 for rows 0 to 7, 12, 13 and 16 to 18. Row
        ' 8 ends up as 17, 18, 25, 82, 32.
        TABINT16AvanceText(8, 0) = 17
        TABINT16AvanceText(8, 1) = 18
        TABINT16AvanceText(8, 2) = 25
        TABINT16AvanceText(8, 3) = 82
        ' equipement 03
        TABINT16AvanceText(8, 4) = 32

        ' Row 9 gives 19, 20, 26 and 83, plus 33 in column 4, one more than row 8's column 4
        ' value.
        TABINT16AvanceText(9, 0) = 19
        TABINT16AvanceText(9, 1) = 20
        TABINT16AvanceText(9, 2) = 26
        TABINT16AvanceText(9, 3) = 83
        ' equipement 04
        TABINT16AvanceText(9, 4) = 33

        TABINT16AvanceText(10, 0) = 21
        TABINT16AvanceText(10, 1) = 22
        TABINT16AvanceText(10, 2) = 27
        TABINT16AvanceText(10, 3) = 84
        ' equipement 05
        TABINT16AvanceText(10, 4) = 34

        ' Row 11 is the last row built by the arithmetic rule. Column 0 and 1 values 1 to 24 are
        ' now used, column 2 has reached 28 and column 3 has reached 85.
        TABINT16AvanceText(11, 0) = 23
        TABINT16AvanceText(11, 1) = 24
        TABINT16AvanceText(11, 2) = 28
        TABINT16AvanceText(11, 3) = 85
        ' equipement 06
        TABINT16AvanceText(11, 4) = 35

        ' sonde 01
        TABINT16AvanceText(12, 0) = 32
        ' From row 12 onward the rows no longer follow the rule, and their values are not in row
        ' order. Columns 0 and 1 go to 32/33 here, while 25 to 30 appear later in rows 14, 15 and
        ' 18. Across all 19 rows, column 3 still uses each value from 74 to 92 exactly once, but
        ' column 2 skips 32 to 35, 37 and 39.
        TABINT16AvanceText(12, 1) = 33
        TABINT16AvanceText(12, 2) = 36
        TABINT16AvanceText(12, 3) = 89

        ' sonde 02
        TABINT16AvanceText(13, 0) = 34
        ' Row 13 takes the next column 0 and 1 values after row 12 (34, 35), but its column 2
        ' jumps by two to 38.
        TABINT16AvanceText(13, 1) = 35
        TABINT16AvanceText(13, 2) = 38
        TABINT16AvanceText(13, 3) = 90

        ' Dio 4
        TABINT16AvanceText(14, 0) = 25
        ' Row 14 continues the run that row 11 stopped at: 25 and 26 in columns 0 and 1, 29 in
        ' column 2 and 86 in column 3. Its column 4 value of 39 is larger than row 15's 37.
        TABINT16AvanceText(14, 1) = 26
        TABINT16AvanceText(14, 2) = 29
        TABINT16AvanceText(14, 3) = 86
        ' equipement 07
        TABINT16AvanceText(14, 4) = 39

        ' Dio 5
        TABINT16AvanceText(15, 0) = 27
        ' Row 15 goes on from row 14 with 27, 28, 30 and 87.
        TABINT16AvanceText(15, 1) = 28
        TABINT16AvanceText(15, 2) = 30
        TABINT16AvanceText(15, 3) = 87
        ' equipement 06
        TABINT16AvanceText(15, 4) = 37

        ' sonde 03
        TABINT16AvanceText(16, 0) = 36
        ' Rows 16 and 17 continue the run of rows 12 and 13, using 36 to 39 in columns 0 and 1 and
        ' 40 and 41 in column 2.
        TABINT16AvanceText(16, 1) = 37
        TABINT16AvanceText(16, 2) = 40
        TABINT16AvanceText(16, 3) = 91

        ' sonde 04
        TABINT16AvanceText(17, 0) = 38
        TABINT16AvanceText(17, 1) = 39
        TABINT16AvanceText(17, 2) = 41
        TABINT16AvanceText(17, 3) = 92

        ' Dio 6
        TABINT16AvanceText(18, 0) = 29
        ' Row 18 holds the third piece of the 25-to-30 run (29, 30, 31) and the column 3 value 88
        ' that sits between rows 15 and 12. It has no column 4 entry, so that cell stays 0.
        TABINT16AvanceText(18, 1) = 30
        TABINT16AvanceText(18, 2) = 31
        TABINT16AvanceText(18, 3) = 88

        '-------------------------------------------------------------
        ' Sert à définir la destination du double clic sur les paires d'indiceties - Pas de changement dans DlgConfigIndicTabint
        TbDestDuDblClic(0, 0) = 1
        ' For rows 0 to 29, column 0 is r+1 and column 1 is 17 + r\2 (integer division), so each
        ' two consecutive rows share one destination. For example, rows 16 and 17 send 17 and 18
        ' to 25. This matches TABINT16AvanceText row 8, which holds 17, 18 and 25.
        TbDestDuDblClic(0, 1) = 17
        TbDestDuDblClic(1, 0) = 2
        TbDestDuDblClic(1, 1) = 17

        TbDestDuDblClic(2, 0) = 3
        TbDestDuDblClic(2, 1) = 18
        TbDestDuDblClic(3, 0) = 4
        TbDestDuDblClic(3, 1) = 18

        TbDestDuDblClic(4, 0) = 5
        TbDestDuDblClic(4, 1) = 19
        TbDestDuDblClic(5, 0) = 6
        TbDestDuDblClic(5, 1) = 19

        TbDestDuDblClic(6, 0) = 7
        TbDestDuDblClic(6, 1) = 20
        TbDestDuDblClic(7, 0) = 8
        TbDestDuDblClic(7, 1) = 20

        TbDestDuDblClic(8, 0) = 9
        TbDestDuDblClic(8, 1) = 21
        TbDestDuDblClic(9, 0) = 10
        TbDestDuDblClic(9, 1) = 21

        TbDestDuDblClic(10, 0) = 11
        TbDestDuDblClic(10, 1) = 22
        TbDestDuDblClic(11, 0) = 12
        TbDestDuDblClic(11, 1) = 22

        TbDestDuDblClic(12, 0) = 13
        TbDestDuDblClic(12, 1) = 23
        TbDestDuDblClic(13, 0) = 14
        TbDestDuDblClic(13, 1) = 23

        TbDestDuDblClic(14, 0) = 15
        TbDestDuDblClic(14, 1) = 24
        TbDestDuDblClic(15, 0) = 16
        TbDestDuDblClic(15, 1) = 24

        ' Values 17 and 18 also appear as destinations in rows 0 to 3. The same number can
        ' therefore be both a looked-up value and a destination, depending on the column.
        TbDestDuDblClic(16, 0) = 17
        TbDestDuDblClic(16, 1) = 25
        TbDestDuDblClic(17, 0) = 18
        TbDestDuDblClic(17, 1) = 25

        TbDestDuDblClic(18, 0) = 19
        TbDestDuDblClic(18, 1) = 26
        TbDestDuDblClic(19, 0) = 20
        TbDestDuDblClic(19, 1) = 26

        TbDestDuDblClic(20, 0) = 21
        TbDestDuDblClic(20, 1) = 27
        TbDestDuDblClic(21, 0) = 22
        TbDestDuDblClic(21, 1) = 27

        TbDestDuDblClic(22, 0) = 23
        TbDestDuDblClic(22, 1) = 28
        TbDestDuDblClic(23, 0) = 24
        TbDestDuDblClic(23, 1) = 28

        ' Rows 24 to 29 send 25 to 30 to the destinations 29, 30 and 31. These match
        ' TABINT16AvanceText rows 14, 15 and 18 and not rows 12 and 13, because that table lists
        ' those rows out of order.
        TbDestDuDblClic(24, 0) = 25
        TbDestDuDblClic(24, 1) = 29
        TbDestDuDblClic(25, 0) = 26
        TbDestDuDblClic(25, 1) = 29

        TbDestDuDblClic(26, 0) = 27
        TbDestDuDblClic(26, 1) = 30
        TbDestDuDblClic(27, 0) = 28
        TbDestDuDblClic(27, 1) = 30

        TbDestDuDblClic(28, 0) = 29
        TbDestDuDblClic(28, 1) = 31
        TbDestDuDblClic(29, 0) = 30
        TbDestDuDblClic(29, 1) = 31

        ' For rows 30 to 37, column 0 is r+2, so 31 never appears as a looked-up value. The pairs
        ' (32,33), (34,35), (36,37) and (38,39) go to 36, 38, 40 and 41, which copy columns 0 to 2
        ' of TABINT16AvanceText rows 12, 13, 16 and 17. If one table is edited without the other,
        ' this correspondence breaks.
        TbDestDuDblClic(30, 0) = 32
        TbDestDuDblClic(30, 1) = 36
        TbDestDuDblClic(31, 0) = 33
        TbDestDuDblClic(31, 1) = 36

        TbDestDuDblClic(32, 0) = 34
        TbDestDuDblClic(32, 1) = 38
        TbDestDuDblClic(33, 0) = 35
        TbDestDuDblClic(33, 1) = 38

        TbDestDuDblClic(34, 0) = 36
        TbDestDuDblClic(34, 1) = 40
        TbDestDuDblClic(35, 0) = 37
        TbDestDuDblClic(35, 1) = 40

        TbDestDuDblClic(36, 0) = 38
        TbDestDuDblClic(36, 1) = 41
        TbDestDuDblClic(37, 0) = 39
        ' After this last entry, every value from 1 to 30 and from 32 to 39 has exactly one row in
        ' column 0.
        TbDestDuDblClic(37, 1) = 41

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

    End Sub

#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the component container
        ' throws. Otherwise the form's own resources would stay held.
        Try
            ' The container is disposed only when disposing is True, meaning an explicit Dispose
            ' call, and only when it was ever created. A Nothing container is skipped rather than
            ' dereferenced.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form and Control disposal releases the window handle and disposes the child
            ' controls, so these fields do not need disposing one by one here.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend gives code in the same assembly direct access to these controls. WithEvents lets
    ''' methods subscribe to their events with Handles clauses. As reference fields, they hold
    ''' Nothing until they are assigned.
    ''' </summary>
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents Lab19 As System.Windows.Forms.Label
    Friend WithEvents Lab16 As System.Windows.Forms.Label
    Friend WithEvents Lab15 As System.Windows.Forms.Label
    Friend WithEvents Lab12 As System.Windows.Forms.Label
    Friend WithEvents Lab11 As System.Windows.Forms.Label
    Friend WithEvents Lab10 As System.Windows.Forms.Label
    Friend WithEvents Lab9 As System.Windows.Forms.Label
    Friend WithEvents Lab8 As System.Windows.Forms.Label
    Friend WithEvents Lab7 As System.Windows.Forms.Label
    Friend WithEvents Lab6 As System.Windows.Forms.Label
    Friend WithEvents Lab5 As System.Windows.Forms.Label
    Friend WithEvents Lab4 As System.Windows.Forms.Label
    Friend WithEvents Lab3 As System.Windows.Forms.Label
    Friend WithEvents Lab2 As System.Windows.Forms.Label
    Friend WithEvents Lab1 As System.Windows.Forms.Label
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Labels and text boxes are declared in no numeric order, and some numbers are absent, so a
    ''' control's number does not show its position among these fields.
    ''' </summary>
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Lab18 As System.Windows.Forms.Label
    Friend WithEvents Lab17 As System.Windows.Forms.Label
    Friend WithEvents Lab14 As System.Windows.Forms.Label
    Friend WithEvents Lab13 As System.Windows.Forms.Label
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    ''' <summary>
    ''' The button name contains an accented character, which VB identifiers accept. Any Handles
    ''' clause or reference has to spell it the same way.
    ''' </summary>
    Friend WithEvents ButRéseau As System.Windows.Forms.Button
    ''' <summary>
    ''' A PictureBox field declared with WithEvents, so a Handles clause can react to its events
    ''' such as Click, like the other controls.
    ''' </summary>
    Friend WithEvents PictPrintIcon As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the form's UI thread, so a Tick handler can read and
    ''' write these controls directly without marshalling.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
