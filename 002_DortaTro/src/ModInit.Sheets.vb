''' <summary>
''' Shared state of the bracket and pool sheets.
''' </summary>
Partial Module ModInit

    ''' <summary>
    ''' The magnifier opened by F9 on a sheet (FormLoupe), Nothing when closed.
    ''' </summary>
    Public frmloupe As FormLoupe

    ''' <summary>
    ''' True while a pool sheet is open (set by its Load, cleared when it closes).
    ''' </summary>
    Public Poule As Boolean = False

    ''' <summary>
    ''' True while a table of pools prints its pools one after the other: the pool sheets then
    ''' load without showing and print straight away.
    ''' </summary>
    Public boolImpMultiPoules As Boolean = False

    ''' <summary>
    ''' The pool of the table of pools being played (1 to 8), its first and the ranking that its
    ''' sheet leaves when it closes.
    ''' </summary>
    Public int_num_de_Poule_en_cours As Integer = 0
    Public strPremierDeLaPouleEnCours As String = ""
    Public tabstrClassementDeLaPouleEnCours(8) As String

    ''' <summary>
    ''' State of the pools 1 and 2 of a table of two pools: 0 played, 1 going on, 2 not started.
    ''' </summary>
    Public EtatPoule1 As Integer = 2
    Public EtatPoule2 As Integer = 2

    ''' <summary>
    ''' The pool sheet that a table of pools loads hidden to print it (its Load and print
    ''' handlers are called late bound).
    ''' </summary>
    Public FrmEncoursImp As Object

    ''' <summary>
    ''' Every text box of the 128 table (FormTABINT128, then its halves A and B) and their names,
    ''' in the same order, as FormTABINT128's Load lists them for its print.
    ''' </summary>
    Public TabCtrls128MAB() As Control
    Public TabCtrls128MABNoms() As String

End Module
