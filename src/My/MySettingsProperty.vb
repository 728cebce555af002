Option Strict On
Option Explicit On


Namespace My
    
    ''' <summary>
    ''' HideModuleName lets callers write My.Settings without naming this module.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module MySettingsProperty
        
        ''' <summary>
        ''' Read-only, so callers can change values on the settings object they get back but can't
        ''' swap that object out; the help keyword links this property to the My.Settings help
        ''' topic.
        ''' </summary>
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.selnemex.My.MySettings
            Get
                ' Each call hands back whatever MySettings.Default holds; this property stores
                ' nothing of its own.
                Return Global.selnemex.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
