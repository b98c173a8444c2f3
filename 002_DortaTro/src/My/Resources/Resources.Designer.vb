Option Strict On
Option Explicit On

'Under DortaTro's full name, so that Terminal, which links this file, finds it there too.
Namespace Global.DortaTro.My.Resources

    'My.Resources: the bitmaps the forms name (blank placeholders in Resources.resx).
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("DortaTro.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property BEL() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BEL", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Chrono() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Chrono", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Chrono_P() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Chrono_P", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dossier_entre() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Dossier_entre", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FRA() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FRA", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FlagsWin2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FlagsWin2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GBR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GBR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Prec() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Prec", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property croix() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("croix", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property judoka3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("judoka3", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loupe3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("loupe3", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ClavierJudoHelp() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ClavierJudoHelp", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ClavierJudoHelp_en() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ClavierJudoHelp_en", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
