' The My.Settings module that the settings designer writes beside MySettings.
Option Strict On
Option Explicit On

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.psiinterop.My.MySettings
            Get
                Return Global.psiinterop.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
