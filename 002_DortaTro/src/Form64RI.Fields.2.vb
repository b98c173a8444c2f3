' The declarations DortaTro's Form64RI lacks and Terminal's own pieces hold (added for the build).
Partial Public Class Form64RI
    Friend WithEvents LinkLabel28 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel29 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel30 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel31 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel32 As System.Windows.Forms.LinkLabel
    Friend WithEvents Labelc5g As System.Windows.Forms.Label
    Friend WithEvents Labelc3g As System.Windows.Forms.Label
    Friend WithEvents Labelc2 As System.Windows.Forms.Label
    Friend WithEvents Labelc1 As System.Windows.Forms.Label
End Class
