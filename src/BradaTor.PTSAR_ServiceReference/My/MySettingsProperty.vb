' Gives code a My.Settings entry point: the read-only Settings property hands back
' MySettings.Default on each read, and HideModuleName lets callers write My.Settings instead of
' naming the module.
Option Strict On
Option Explicit On


Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.BradaTor.PTSAR_ServiceReference.My.MySettings
            Get
                Return Global.BradaTor.PTSAR_ServiceReference.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
