' Partial form class that declares the form's labels, text boxes, button, picture box and timer,
' and handles closing and keyboard shortcuts. Any close, including Escape from the key handler
' through Me.Close, runs SauveMatchesTABINT64 and then SavegTabDnsFich. Key releases are sorted
' two ways. Escape closes the form whatever modifiers are held. With Alt alone held, F runs
' FusionAvecgPthFichCat and then reruns the Load handler, and E runs CopieVers.
Partial Public Class FormTABINT64
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls are declared WithEvents so that Handles clauses elsewhere in the partial class
    ''' can bind their events.
    ''' </summary>
    Friend WithEvents Lab36 As System.Windows.Forms.Label
    Friend WithEvents Lab37 As System.Windows.Forms.Label
    Friend WithEvents Lab38 As System.Windows.Forms.Label
    Friend WithEvents Lab39 As System.Windows.Forms.Label
    Friend WithEvents Lab40 As System.Windows.Forms.Label
    Friend WithEvents Lab41 As System.Windows.Forms.Label
    Friend WithEvents Lab42 As System.Windows.Forms.Label
    Friend WithEvents Lab43 As System.Windows.Forms.Label
    Friend WithEvents Lab44 As System.Windows.Forms.Label
    Friend WithEvents Lab45 As System.Windows.Forms.Label
    Friend WithEvents Lab46 As System.Windows.Forms.Label
    Friend WithEvents Lab47 As System.Windows.Forms.Label
    Friend WithEvents Lab48 As System.Windows.Forms.Label
    Friend WithEvents Lab49 As System.Windows.Forms.Label
    Friend WithEvents Lab50 As System.Windows.Forms.Label
    Friend WithEvents Lab51 As System.Windows.Forms.Label
    Friend WithEvents Lab52 As System.Windows.Forms.Label
    Friend WithEvents Lab53 As System.Windows.Forms.Label
    Friend WithEvents Lab54 As System.Windows.Forms.Label
    Friend WithEvents Lab55 As System.Windows.Forms.Label
    Friend WithEvents Lab56 As System.Windows.Forms.Label
    Friend WithEvents Lab57 As System.Windows.Forms.Label
    Friend WithEvents Lab58 As System.Windows.Forms.Label
    Friend WithEvents Lab59 As System.Windows.Forms.Label
    Friend WithEvents Lab60 As System.Windows.Forms.Label
    Friend WithEvents Lab63 As System.Windows.Forms.Label
    Friend WithEvents Lab64 As System.Windows.Forms.Label
    Friend WithEvents Lab67 As System.Windows.Forms.Label
    Friend WithEvents TextBox285 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox286 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox287 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Lab66 As System.Windows.Forms.Label
    Friend WithEvents Lab65 As System.Windows.Forms.Label
    Friend WithEvents Lab62 As System.Windows.Forms.Label
    Friend WithEvents Lab61 As System.Windows.Forms.Label
    Friend WithEvents TextBox283 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox282 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox281 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox137 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox136 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox130 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox284 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox288 As System.Windows.Forms.TextBox
    Friend WithEvents ButRéseau As System.Windows.Forms.Button
    Friend WithEvents PictPrintIcon As System.Windows.Forms.PictureBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' A timer declared WithEvents, so its Tick event can be bound with a Handles clause.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' FormClosed is raised by every close path, so both saves run however the form is dismissed,
    ''' and SauveMatchesTABINT64 always runs before SavegTabDnsFich.
    ''' </summary>
    Private Sub FormTABINT64_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        SauveMatchesTABINT64()

        Call SavegTabDnsFich()  'Pour contrer le pb de disparition des chemins réseaux, si toutefois ça prend.

    End Sub

    ''' <summary>
    ''' The form gets key events typed into its child controls only when KeyPreview is set;
    ''' otherwise it gets them only while the form itself has focus.
    ''' </summary>
    Private Sub FormTABINT64_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' Escape is tested apart from the modifier check, so Alt+Escape also closes. After Close
        ' the Select still runs, but Escape matches neither F nor E, so nothing else happens.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

        ' Control.ModifierKeys reads the live modifier state rather than e.Modifiers, and the case
        ' matches Alt exactly, so Ctrl+Alt+F or Shift+Alt+F does nothing.
        Select Case Control.ModifierKeys

            Case Keys.Alt

                Select Case e.KeyCode

                    Case Keys.F
                        Call FusionAvecgPthFichCat()
                        ' The Load handler is rerun only after the merge returns, so whatever it
                        ' fills reflects the merged data. The KeyEventArgs is accepted as its
                        ' EventArgs parameter because it derives from EventArgs.
                        FormTABINT64_Load(sender, e)

                    Case Keys.E
                        ' Unlike Alt+F, this shortcut does not rerun the Load handler afterwards.
                        Call CopieVers()


                End Select

        End Select


    End Sub


End Class
