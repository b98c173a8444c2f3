' The declarations DortaTro's Form64DRF lacks and Terminal's own pieces hold (added for the build).
Partial Class Form64DRF
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets the Handles clauses in the form's code pieces attach to these controls;
    ''' InitializeComponent creates, places and adds each of them.
    ''' </summary>
    Friend WithEvents ButtonRepêchage As System.Windows.Forms.Button
    Friend WithEvents LabClassement As System.Windows.Forms.Label
    Friend WithEvents LabRepechage As System.Windows.Forms.Label
    Friend WithEvents LabVainqueur As System.Windows.Forms.Label
    ''' <summary>
    ''' Label17 to Label32 continue the numbered column at x 90, 18 pixels apart, from 322 down to
    ''' 592.
    ''' </summary>
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label75 and Label76 sit at x 506, at heights 169 and 457, just left of TextBox125 and
    ''' TextBox126.
    ''' </summary>
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents LabelTableau As System.Windows.Forms.Label
    ''' <summary>
    ''' Shows the image read from the form's resources, stretched to 40 by 40.
    ''' </summary>
    Friend WithEvents PictPrintIcon As System.Windows.Forms.PictureBox
End Class
