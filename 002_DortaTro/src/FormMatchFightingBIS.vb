' Declares the controls and match state of a Windows Forms form and creates it through
' InitializeComponent. Labels, picture boxes, a panel, a button and two Windows Forms timers are
' held in WithEvents fields, so handlers declared with Handles can attach to them. Six
' System.Timers timers, paired red and blue flags, counters, result strings, colors and saved
' sizes share state across the class's methods. Field initializers, including the two time strings
' built by intSStoMSSch, run before the constructor body calls InitializeComponent. Dispose
' releases the component container before handing off to the base Form.
Option Strict On
Option Explicit On
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic
Imports System.Threading
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMatchFightingBIS
    Inherits Form

    ''' <summary>
    ''' Container for designer-created components; Dispose releases it only when it is not Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents LabTémoinRedIP1 As Label
    Friend WithEvents LabChronoMAIN As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents PicturePaysBlanc As PictureBox
    Friend WithEvents PicturePaysRouge As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents LabFinale As Label
    Friend WithEvents LabBannièreWinner As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents LabelOptions As Label
    Friend WithEvents PictureBoxChrono As PictureBox
    Friend WithEvents Lab2minutes As Label
    Friend WithEvents PanelTeam As Panel
    Friend WithEvents But_OK_Team As Button
    Friend WithEvents Lab_nb_PTS_B As Label
    Friend WithEvents Lab_nb_FI_B As Label
    Friend WithEvents Lab_V As Label
    Friend WithEvents Lab_FI As Label
    Friend WithEvents Lab_nb_V_B As Label
    Friend WithEvents Lab_nb_PTS_R As Label
    Friend WithEvents Lab_nb_FI_R As Label
    Friend WithEvents Lab_nb_V_R As Label
    Friend WithEvents Cbt7 As Label
    Friend WithEvents Cbt6 As Label
    Friend WithEvents Cbt5 As Label
    Friend WithEvents Cbt4 As Label
    Friend WithEvents Cbt3 As Label
    Friend WithEvents Cbt2 As Label
    Friend WithEvents Cbt1 As Label
    Friend WithEvents Lab_PTS As Label
    Friend WithEvents Pict_FlagWin_Team As PictureBox
    Friend WithEvents Lab_Resul_Team As Label
    Friend WithEvents Lab_cat_team_show As Label
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so their handlers can touch controls
    ''' directly, unlike the System.Timers timers declared further down.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

#Region "Variables"

#Region "Variables Strings"
    ''' <summary>
    ''' Typed as Object, so any use needs an explicit cast under Option Strict On.
    ''' </summary>
    Private ctrl_en_cours As Object

    ''' <summary>
    ''' Three flags per side, all False at start, with a separate set for red and blue.
    ''' </summary>
    Private boolIpponREDpart1 As Boolean = False
    Private boolIpponREDpart2 As Boolean = False
    Private boolIpponREDpart3 As Boolean = False
    Private boolIpponBLUEpart1 As Boolean = False
    Private boolIpponBLUEpart2 As Boolean = False
    Private boolIpponBLUEpart3 As Boolean = False

    Dim TotalChuisRed As Integer
    Dim TotalChuisBlue As Integer
    ''' <summary>
    ''' Result strings start as a draw, "HIKIWAKE" for the team and "H" for the three tie-break
    ''' categories, until code overwrites them.
    ''' </summary>
    Dim TeamWin As String = "HIKIWAKE"
    Dim ResultTeam As String = ""
    Dim WinVict As String = "H"
    Dim WinFull As String = "H"
    Dim WinPts As String = "H"

    'Récup Data Ecran Fighting Pool
    Dim Save_V_R As String                      'string win combat rouge précédent
    Dim Save_FI_R As String                     'string full ippon rouge précédent
    Dim Save_PTS_R As String                        'string pts rouge précédent
    Dim Save_V_B As String                      'string win combat bleu précédent
    Dim Save_FI_B As String                     'string full ippon bleu précédent
    Dim Save_PTS_B As String                        'string pts bleu précédent

    'Save Xywh écran Fighting pool ChronoMédic Red
    Dim SaveChronoRedWidth As Integer
    ''' <summary>
    ''' These width, height, font and position values let a chrono label be put back to an earlier
    ''' layout after being moved or resized.
    ''' </summary>
    Dim SaveChronoRedHeight As Integer
    Dim SaveChronoRedFont As Font
    Dim SaveChronoRedLeft As Integer
    Dim SaveChronoRedTop As Integer
    'Save Xywh écran Fighting pool ChronoMédic Blue
    Dim SaveChronoBlueWidth As Integer
    Dim SaveChronoBlueHeight As Integer
    Dim SaveChronoBlueFont As Font
    Dim SaveChronoBlueLeft As Integer
    Dim SaveChronoBlueTop As Integer
    'Var Ecran Team
    Dim coulButUtilisé As Color = System.Drawing.Color.LightGray
    Dim finDeStr As String
    'Var permettant de savoir si le tournoi en cours est en double élimination.
    Dim DoubleElimination As Boolean = False

    ''' <summary>
    ''' Built from FightTempsCombat and FightTempsMédical when the form is constructed, so later
    ''' changes to those values do not update these strings.
    ''' </summary>
    Dim chTempsCombat As String = intSStoMSSch(FightTempsCombat)
    Dim chTempsMEDICAL As String = intSStoMSSch(FightTempsMédical)
    Dim ImmobWA As Integer = 10
    Dim ImmobIp As Integer = 15
    Dim FrmAct As Integer = 0
    ''' <summary>
    ''' Literal "2:00" defaults, kept apart from the computed chTempsMEDICAL above.
    ''' </summary>
    Dim saveTempsMedR As String = "2:00"
    Dim saveTempsMedB As String = "2:00"
    Dim chSAVEnomCompletRED As String
    Dim chSAVEnomCompletBLUE As String
    Dim RwinF As Boolean
    Dim BwinF As Boolean
    Dim LongTotale As Integer
    Dim FactDisplay As Single
#End Region

#Region "Variables Booléennes"
    ''' <summary>
    ''' One stopped flag for each of the five chronos, all False by default.
    ''' </summary>
    Private ChronoMainStoppé As Boolean
    Private ChronoImmobRougeStoppé As Boolean
    Private ChronoImmobBlueStoppé As Boolean
    Private ChronoMedicRedStoppé As Boolean
    Private ChronoMedicBlueStoppé As Boolean
#End Region
#Region "Timer Matérialisés"
    Private MainTime As DateTime
    ''' <summary>
    ''' System.Timers timers raise Elapsed on a thread-pool thread unless SynchronizingObject is
    ''' set, so their handlers must marshal to the UI thread before touching controls.
    ''' </summary>
    Private MainTimer As New System.Timers.Timer
    Private ImmobRougeTimer As New System.Timers.Timer
    Private ImmobBlueTimer As New System.Timers.Timer
    Private MedicRedTimer As New System.Timers.Timer
    Private MedicBlueTimer As New System.Timers.Timer
    Private TexteDéfileTexteFinales As New System.Timers.Timer
#End Region
#Region "Variables Couleurs"
    ''' <summary>
    ''' Named True and False values, used as on and off states.
    ''' </summary>
    Private Allume As Boolean = True
    Private Eteint As Boolean = False


    Private coulBackBlue As Color = Color.PowderBlue
    Private coulForeBlue As Color = Color.Navy
    Private coulBackRed As Color = Color.Pink
    Private coulForeRed As Color = Color.Red
    Private coulCOMBATBLUE As Color = Color.Navy
    Private coulCOMBATRED As Color = Color.Red
    Private coulFond As Color = Color.DimGray
    ''' <summary>
    ''' Color is a value type, so this takes DimGray from coulFond at construction; a later change
    ''' to coulFond does not carry over.
    ''' </summary>
    Private coulInactifTémoin As Color = coulFond
    Private coulActifTémoinPart As Color = Color.Chartreuse
    Private coulActifTémoinChui As Color = Color.Red
    Private coulInActifTémoinRED As Color = Color.Black
    Private coulInActifTémoinBLUE As Color = Color.Black
    Private coulChronoRougeStoppé As Color = Color.Black
    Private coulChronoBleuStoppé As Color = Color.Black
#End Region
#Region "Variables Numériques"
    Private Incrément As Double
    Private tpRinc As Double
    Private tpBinc As Double
    Private VaàD As Boolean
#End Region
#Region "Variables Diverses"
    Private MestoolTip As ToolTip = New ToolTip()
    ''' <summary>
    ''' Bounds 0 to 29 give thirty entries, each Nothing until filled.
    ''' </summary>
    Private tabPts(29) As String
#End Region

#End Region

    ''' <summary>
    ''' Field initializers, including the intSStoMSSch calls, have already run when
    ''' InitializeComponent is reached.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
