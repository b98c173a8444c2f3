Imports System.Threading
Imports System.Threading.Thread
Imports System.Windows.Forms.MouseButtons

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMatchNewaza1024
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components are disposed only on an explicit Dispose call, not on the finalizer path,
        ' and only when the container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form must be disposed in both cases, so this call stays outside the If.
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Private idxCartonsR As Integer = 0               'conservation du nombre de cartons affichés à Rouge
    Private idxCartonsB As Integer = 0               'conservation du nombre de cartons affichés à Bleu
    Dim str_SavePts_R_AvantHansokuMake As String = "" 'conservation du Score AVANT HANSOKU MAKE à Rouge
    Dim str_SavePts_B_AvantHansokuMake As String = "" 'conservation du Score AVANT HANSOKU MAKE à Bleu
    ''' <summary>
    ''' These four have no initializer, so they stay Nothing until assigned. The two score strings
    ''' above start as empty strings instead.
    ''' </summary>
    Dim Save_V_R As String                           'conservation du nombre de victoires obtenues précédemment dans une équipe à Rouge
    Dim Save_PTS_R As String                        'conservation du nombre de points obtenus précédemment dans une équipe à Rouge
    Dim Save_V_B As String                           'conservation du nombre de victoires obtenues précédemment dans une équipe à Bleu
    Dim Save_PTS_B As String                        'conservation du nombre de points obtenus précédemment dans une équipe à Bleu
    Dim ctrl_en_cours As Object

    Dim coulInActifTémoinRED As Color = Color.LightCoral
    Dim coulInActifTémoinBLUE As Color = Color.WhiteSmoke
    Dim coulChronoRougeStoppé As Color = Color.Black
    Dim coulChronoBleuStoppé As Color = Color.Black

    Dim boolIpponREDpart1 As Boolean = False
    Dim boolIpponREDpart2 As Boolean = False
    Dim boolIpponREDpart3 As Boolean = False
    Dim boolIpponBLUEpart1 As Boolean = False
    Dim boolIpponBLUEpart2 As Boolean = False
    Dim boolIpponBLUEpart3 As Boolean = False

    ''' <summary>
    ''' Integers with no initializer start at zero.
    ''' </summary>
    Dim TotalChuisRed As Integer
    Dim TotalChuisBlue As Integer
    Dim TeamWin As String = "HIKIWAKE"          'par défaut (pour la team seulement)
    Dim ResultTeam As String = ""
    'ces 3 VAR sont destinées aux tirages lors de l'affichage après le combat de l'équipe gagnante 
    Dim WinVict As String = "H"
    Dim WinFull As String = "H"
    Dim WinPts As String = "H"

    Dim coulFond As Color = Color.DimGray
    Dim int_ScoreDernier_combat_R As Integer = 0                            'conservation du dernier combat (en points)
    Dim int_ScoreDernier_combat_B As Integer = 0                            'conservation du dernier combat (en points) 
    Dim saveTailleFontPTS As Single

    ''' <summary>
    ''' These times are converted once, when the form is constructed. A later change to
    ''' NewazaTpsCombat or NewazaTpsMédic does not reach a form that is already open.
    ''' </summary>
    Dim TempsDeCombat As String = intSStoMSSch(NewazaTpsCombat)
    Dim TempsMédical As String = intSStoMSSch(NewazaTpsMédic)
    ''' <summary>
    ''' The same value is held twice, as text and as a number. Nothing here ties the two together,
    ''' so changing one leaves the other as it was.
    ''' </summary>
    Dim ValeurDuIppon As String = "99"
    Dim intValeurDuIppon As Integer = 99
    Dim intComptePTSBlue As Integer = 0
    Dim intComptePTSRed As Integer = 0
    Dim intCompteAVBlue As Integer = 0
    Dim intCompteAVRed As Integer = 0
    Dim intLongMaxDeBarres As Integer
    Dim intShidosBlueAllumés As Integer = 0
    Dim intShidosRedAllumés As Integer = 0
    ''' <summary>
    ''' Both full names also stay Nothing until assigned.
    ''' </summary>
    Dim chSAVEnomCompletRED As String
    Dim chSAVEnomCompletBLUE As String

    ''' <summary>
    ''' The tooltip is created without a container, so it is not among the components disposed in
    ''' Dispose.
    ''' </summary>
    Dim MestoolTip As New ToolTip()
    

    ''' <summary>
    ''' An upper bound of 29 gives 30 slots, indices 0 to 29.
    ''' </summary>
    Dim tabPts(29) As String
    Dim coulCOMBATBLUE As Color

    Dim coulBLUEclair As Color
    Dim coulBLUEMoyen As Color
    Dim coulBLUEFoncé As Color

    Dim coulCOMBATRED As Color
    Dim coulREDclair As Color
    Dim coulREDMoyen As Color
    Dim coulREDFoncé As Color

    ''' <summary>
    ''' The match clock and both medical clocks start stopped.
    ''' </summary>
    Dim ChronoMainStoppé As Boolean = True
    Dim ChronoMedicBlueStoppé As Boolean = True
    Dim ChronoMedicRedStoppé As Boolean = True

    'utilisés pour conserver une valeur des temps médicaux lors d'une interruption manuelle
    Dim saveTempsMedR As String = TempsMédical
    ''' <summary>
    ''' Field initializers run in declaration order, so TempsMédical must stay declared above this
    ''' line and the one before it. Moved below them, both saved medical times would start as
    ''' Nothing.
    ''' </summary>
    Dim saveTempsMedB As String = TempsMédical

    ''' <summary>
    ''' Every field initializer in this class runs before the body of this constructor, so none of
    ''' them may touch a control. The controls exist only after InitializeComponent returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
