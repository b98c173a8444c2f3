' The images of DortaTro's linked forms: they stand in DortaTro's Resources.resx, linked into Terminal under
' DortaTro's manifest name (DortaTro.Resources); the forms name them as My.Resources.X or, in their designers,
' as Global.DortaTro.My.Resources.Resources.X.
Namespace My.Resources
    Partial Friend Module Resources

        Private resourceManDortaTro As Global.System.Resources.ResourceManager

        Friend Function ImageDortaTro(ByVal nom As String) As System.Drawing.Bitmap
            If resourceManDortaTro Is Nothing Then
                resourceManDortaTro = New Global.System.Resources.ResourceManager("DortaTro.Resources", GetType(Resources).Assembly)
            End If
            Return CType(resourceManDortaTro.GetObject(nom, Culture), System.Drawing.Bitmap)
        End Function

        Friend ReadOnly Property BEL() As System.Drawing.Bitmap
            Get
                Return ImageDortaTro("BEL")
            End Get
        End Property

        Friend ReadOnly Property Chrono() As System.Drawing.Bitmap
            Get
                Return ImageDortaTro("Chrono")
            End Get
        End Property

        Friend ReadOnly Property Chrono_P() As System.Drawing.Bitmap
            Get
                Return ImageDortaTro("Chrono_P")
            End Get
        End Property

        Friend ReadOnly Property Dossier_entre() As System.Drawing.Bitmap
            Get
                Return ImageDortaTro("Dossier_entre")
            End Get
        End Property

        Friend ReadOnly Property FRA() As System.Drawing.Bitmap
            Get
                Return ImageDortaTro("FRA")
            End Get
        End Property

        Friend ReadOnly Property FlagsWin2() As System.Drawing.Bitmap
            Get
                Return ImageDortaTro("FlagsWin2")
            End Get
        End Property

        Friend ReadOnly Property GBR() As System.Drawing.Bitmap
            Get
                Return ImageDortaTro("GBR")
            End Get
        End Property

        Friend ReadOnly Property Prec() As System.Drawing.Bitmap
            Get
                Return ImageDortaTro("Prec")
            End Get
        End Property

        Friend ReadOnly Property croix() As System.Drawing.Bitmap
            Get
                Return ImageDortaTro("croix")
            End Get
        End Property

        Friend ReadOnly Property judoka3() As System.Drawing.Bitmap
            Get
                Return ImageDortaTro("judoka3")
            End Get
        End Property

        Friend ReadOnly Property loupe3() As System.Drawing.Bitmap
            Get
                Return ImageDortaTro("loupe3")
            End Get
        End Property

        Friend ReadOnly Property ClavierJudoHelp() As System.Drawing.Bitmap
            Get
                Return ImageDortaTro("ClavierJudoHelp")
            End Get
        End Property

        Friend ReadOnly Property ClavierJudoHelp_en() As System.Drawing.Bitmap
            Get
                Return ImageDortaTro("ClavierJudoHelp_en")
            End Get
        End Property

    End Module
End Namespace

Namespace Global.DortaTro.My.Resources
    Friend Module Resources

        Friend ReadOnly Property BEL() As System.Drawing.Bitmap
            Get
                Return Global.Terminal.My.Resources.BEL
            End Get
        End Property

        Friend ReadOnly Property Chrono() As System.Drawing.Bitmap
            Get
                Return Global.Terminal.My.Resources.Chrono
            End Get
        End Property

        Friend ReadOnly Property FRA() As System.Drawing.Bitmap
            Get
                Return Global.Terminal.My.Resources.FRA
            End Get
        End Property

        Friend ReadOnly Property Prec() As System.Drawing.Bitmap
            Get
                Return Global.Terminal.My.Resources.Prec
            End Get
        End Property

        Friend ReadOnly Property judoka3() As System.Drawing.Bitmap
            Get
                Return Global.Terminal.My.Resources.judoka3
            End Get
        End Property

    End Module
End Namespace
