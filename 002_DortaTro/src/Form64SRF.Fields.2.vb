' The declarations DortaTro's Form64SRF lacks and Terminal's own pieces hold (added for the build).
Partial Class Form64SRF
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' InitializeComponent in Form64SRF.Layout.vb creates and places Label61, Label62 and Label71
    ''' by assigning Me.Label61 and the others. Each name must therefore be declared exactly once
    ''' across the pieces of the class. WithEvents lets the code pieces hook the labels' clicks
    ''' through Handles.
    ''' </summary>
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    ''' <summary>
    ''' InitializeComponent loads this picture box's image from the form's resources under the key
    ''' "PictPrintIcon.Image".
    ''' </summary>
    Friend WithEvents PictPrintIcon As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' TextBox128 to TextBox187 form one column at x 730, each box 9 units below the one before it,
    ''' so box n sits at y = 30 + 9 × (n − 128). For example, TextBox144 is at y = 30 + 9 × 16 =
    ''' 174.
    ''' </summary>
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox144 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox145 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox146 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox147 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox148 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox149 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox150 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox151 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox152 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox153 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox154 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox155 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox156 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox157 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox158 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox159 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox168 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox169 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox170 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox171 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox172 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox173 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox174 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox175 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox180 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox181 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox182 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox183 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox186 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox187 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox189 belongs to the other column, TextBox188 to TextBox198 at x 628, where it is the
    ''' second row at y 39.
    ''' </summary>
    Friend WithEvents TextBox189 As System.Windows.Forms.TextBox
End Class
