Partial Class Form64DRF
    Inherits System.Windows.Forms.Form

    Friend WithEvents LinkLabel27 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel28 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel29 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel30 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel31 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel32 As System.Windows.Forms.LinkLabel
    Friend WithEvents LabVainqueur As System.Windows.Forms.Label
    Friend WithEvents TextBox191 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox192 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox193 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox194 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox195 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox196 As System.Windows.Forms.TextBox
    Friend WithEvents Labelc1 As System.Windows.Forms.Label
    Friend WithEvents Labelc2 As System.Windows.Forms.Label
    Friend WithEvents Labelc3g As System.Windows.Forms.Label
    Friend WithEvents Labelc3d As System.Windows.Forms.Label
    Friend WithEvents Labelc5g As System.Windows.Forms.Label
    Friend WithEvents Labelc5d As System.Windows.Forms.Label
    Friend WithEvents LabClassement As System.Windows.Forms.Label
    Friend WithEvents ButtonRepêchage As System.Windows.Forms.Button
    Friend WithEvents LabRepechage As System.Windows.Forms.Label
    Friend WithEvents LabelTableau As System.Windows.Forms.Label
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
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PictPrintIcon As System.Windows.Forms.PictureBox
    Friend WithEvents LabRGC As System.Windows.Forms.Label
    'Controls and members that the code of Terminal uses and no declaration holds (their layout: DortaTro's Form64DRF.Layout.vb, linked).
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    'The follow-the-file timer: DortaTro's layout, linked for InitializeComponent, creates none (components first: Timer1 is added to it).
    Private components As System.ComponentModel.IContainer = New System.ComponentModel.Container()
    Friend WithEvents Timer1 As System.Windows.Forms.Timer = New System.Windows.Forms.Timer(components)
    Private frmRep As Form64DRFrep
    Protected Tab64DRFAvanceText(,) As Integer
    Private Tab64DRFreport(,) As Integer
    'The bout labels that DortaTro's linked layout creates (this viewer runs no bout: no click is handled on them).
End Class
