' A partial Windows Forms form that holds the state for displaying a fight between a red and a
' blue side: durations, stop flags, colours, timers and a 30-slot string table. The combat and
' medical durations are read from ModOptions and formatted by ModInit.intSStoMSSch once, when each
' form instance is created. Five System.Timers.Timer fields (main, red and blue immobilisation,
' red and blue medical) are paired with matching "stopped" flags, and a sixth timer is for
' scrolling text. The constructor builds the controls, and Dispose releases the designer container
' before the base form.
Partial Public Class FormMatchFighting1024
    Inherits System.Windows.Forms.Form

    Private coulButUtilisé As Color = Color.LightGray
    Private finDeStr As String
    Private DoubleElimination As Boolean = False            'faire double elimination (non)
    ''' <summary>
    ''' Field initialisers run once per instance, before the constructor body, so later changes to
    ''' ModOptions.FightTempsCombat do not reach an open form. The same holds for chTempsMEDICAL on
    ''' the next line.
    ''' </summary>
    Private chTempsCombat As String = ModInit.intSStoMSSch(ModOptions.FightTempsCombat)     'temps de combat en mss
    Private chTempsMEDICAL As String = ModInit.intSStoMSSch(ModOptions.FightTempsMédical) 'temps médical en mss
    Private ImmobWA As Integer = 10                            'temps de réveil
    Private ImmobIp As Integer = 15                            'temps de réveil
    Private FrmAct As Integer = 0
    ''' <summary>
    ''' Both saved medical times start from the same literal, independent of chTempsMEDICAL, which
    ''' comes from the options.
    ''' </summary>
    Private saveTempsMedR As String = "2:00"
    Private saveTempsMedB As String = "2:00"                'temps medic memorisé
    Private chSAVEnomCompletRED As String
    Private chSAVEnomCompletBLUE As String

    Private RwinF As Boolean
    Private BwinF As Boolean

    '   chrono
    Private LongTotale As Integer
    Private FactDisplay As Single

    Private ChronoMainStoppé As Boolean
    Private ChronoImmobRougeStoppé As Boolean
    Private ChronoImmobBlueStoppé As Boolean
    Private ChronoMedicRedStoppé As Boolean
    Private ChronoMedicBlueStoppé As Boolean

    '   chrono
    Private MainTime As DateTime
    ''' <summary>
    ''' System.Timers.Timer raises Elapsed on a thread-pool thread unless SynchronizingObject is
    ''' set, so any handler that updates the labels must marshal to the UI thread.
    ''' </summary>
    Private MainTimer As New Timers.Timer
    Private ImmobRougeTimer As New Timers.Timer
    Private ImmobBlueTimer As New Timers.Timer
    Private MedicRedTimer As New Timers.Timer
    Private MedicBlueTimer As New Timers.Timer
    Private TexteDéfileTexteFinales As New Timers.Timer

    '   leds
    Private Allume As Boolean = True
    Private Eteint As Boolean = False


    Private coulCOMBATBLUE As Color = Color.Navy      'couleur indicatrice 
    Private coulCOMBATRED As Color = Color.Red      'couleur indicatrice 

    '...............................................................................................................................
    '   couleurs
    Private coulFond As Color = Color.DimGray                               'couleur du fond 
    ''' <summary>
    ''' Initialisers run in declaration order, so coulFond must stay declared above this line. Color
    ''' is a structure, so this copies the value, and later changes to coulFond do not carry over.
    ''' </summary>
    Private coulInactifTémoin As Color = coulFond                           'couleur d'un témoin inactif
    Private coulActifTémoinPart As Color = Color.Chartreuse                         'couleur d'un témoin actif participation
    Private coulActifTémoinChui As Color = Color.Red                       'couleur d'un chui
    Private coulInActifTémoinRED As Color = Color.Black                     'couleur d'un témoin inactif rouge (shido)
    Private coulInActifTémoinBLUE As Color = Color.Black                    'couleur d'un témoin inactif bleu (shido)

    Private coulChronoRougeStoppé As Color = Color.Black
    Private coulChronoBleuStoppé As Color = Color.Black

    Private Incrément As Double
    Private tpRinc As Double
    Private tpBinc As Double

    Private VaàD As Boolean
    '...............................................................................................................................

    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents LabAnnule As System.Windows.Forms.Label
    Friend WithEvents PicturePaysRouge As System.Windows.Forms.PictureBox
    Friend WithEvents PicturePaysBlanc As System.Windows.Forms.PictureBox
    Friend WithEvents LabValImmobR2 As System.Windows.Forms.Label
    Friend WithEvents LabValImmobB2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelOptions As System.Windows.Forms.Label
    Friend WithEvents LabQuit As System.Windows.Forms.Label
    Friend WithEvents PictureBoxChrono As System.Windows.Forms.PictureBox
    Friend WithEvents Lab2minutes As System.Windows.Forms.Label

    Private MestoolTip As New ToolTip

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabNomCat As System.Windows.Forms.Label
    Friend WithEvents LabChronoMedRED As System.Windows.Forms.Label
    Friend WithEvents LabTémoinBlueChui1 As System.Windows.Forms.Label
    Friend WithEvents LabTémoinRedIP2 As System.Windows.Forms.Label
    Friend WithEvents LabTémoinBlueChui2 As System.Windows.Forms.Label
    Friend WithEvents LabTémoinRedChui1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Declared with upper bound 29, so the array has 30 elements, indexed 0 to 29.
    ''' </summary>
    Private tabPts(29) As String

    ''' <summary>
    ''' All field initialisers above, including the six timers and the option-based durations, have
    ''' already run when InitializeComponent executes.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Windows Form Designer nécessite cette méthode.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is disposed only on an explicit Dispose, not from the finalizer, and only if
        ' it was created. MyBase.Dispose runs in every case.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
