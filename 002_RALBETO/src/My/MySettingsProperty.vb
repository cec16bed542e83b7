Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' The My.Settings half of the settings designer file (MySettings.Designer.vb holds the class).
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.RALBETO.My.MySettings
            Get
                Return Global.RALBETO.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
