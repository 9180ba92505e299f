Option Strict On
Option Explicit On


<Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Friend Module SettingsAccessor

    Friend Function GetSettings() As Global.WindowsApplication1.My.MySettings
        Return Global.WindowsApplication1.My.MySettings.Default
    End Function
End Module
