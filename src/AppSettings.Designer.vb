Option Strict On
Option Explicit On

<Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Friend Module AppSettings
    
    Friend Function GetSettings() As Global.NorlaZo.My.MySettings
        Return Global.NorlaZo.My.MySettings.Default
    End Function
End Module
