Option Strict On
Option Explicit On

Namespace My

    'My.Settings: the property that hands on the settings class of MySettings.Designer.vb.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        ''' <summary>
        ''' HideModuleName on the module lets callers write My.Settings without the module name, and
        ''' the help keyword ties this property to that short form.
        ''' </summary>
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.SolmeTia.My.MySettings
            Get
                ' Each read hands on MySettings.Default rather than a new MySettings, so every use
                ' of My.Settings goes through that one property.
                Return Global.SolmeTia.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
