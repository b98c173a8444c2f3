' The images of DortaTro's linked forms, which name them as My.Resources.X: DortaTro's My.Resources module,
' linked into Terminal under its full name (Global.DortaTro.My.Resources), reads them from DortaTro's Resources.resx.
Namespace My.Resources
    Partial Friend Module Resources

        Friend ReadOnly Property BEL() As System.Drawing.Bitmap
            Get
                Return Global.DortaTro.My.Resources.Resources.BEL
            End Get
        End Property

        Friend ReadOnly Property Chrono() As System.Drawing.Bitmap
            Get
                Return Global.DortaTro.My.Resources.Resources.Chrono
            End Get
        End Property

        Friend ReadOnly Property Chrono_P() As System.Drawing.Bitmap
            Get
                Return Global.DortaTro.My.Resources.Resources.Chrono_P
            End Get
        End Property

        Friend ReadOnly Property Dossier_entre() As System.Drawing.Bitmap
            Get
                Return Global.DortaTro.My.Resources.Resources.Dossier_entre
            End Get
        End Property

        Friend ReadOnly Property FRA() As System.Drawing.Bitmap
            Get
                Return Global.DortaTro.My.Resources.Resources.FRA
            End Get
        End Property

        Friend ReadOnly Property FlagsWin2() As System.Drawing.Bitmap
            Get
                Return Global.DortaTro.My.Resources.Resources.FlagsWin2
            End Get
        End Property

        Friend ReadOnly Property GBR() As System.Drawing.Bitmap
            Get
                Return Global.DortaTro.My.Resources.Resources.GBR
            End Get
        End Property

        Friend ReadOnly Property Prec() As System.Drawing.Bitmap
            Get
                Return Global.DortaTro.My.Resources.Resources.Prec
            End Get
        End Property

        Friend ReadOnly Property croix() As System.Drawing.Bitmap
            Get
                Return Global.DortaTro.My.Resources.Resources.croix
            End Get
        End Property

        Friend ReadOnly Property judoka3() As System.Drawing.Bitmap
            Get
                Return Global.DortaTro.My.Resources.Resources.judoka3
            End Get
        End Property

        Friend ReadOnly Property loupe3() As System.Drawing.Bitmap
            Get
                Return Global.DortaTro.My.Resources.Resources.loupe3
            End Get
        End Property

        Friend ReadOnly Property ClavierJudoHelp() As System.Drawing.Bitmap
            Get
                Return Global.DortaTro.My.Resources.Resources.ClavierJudoHelp
            End Get
        End Property

        Friend ReadOnly Property ClavierJudoHelp_en() As System.Drawing.Bitmap
            Get
                Return Global.DortaTro.My.Resources.Resources.ClavierJudoHelp_en
            End Get
        End Property

    End Module
End Namespace
