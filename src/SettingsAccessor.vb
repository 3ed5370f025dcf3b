<Global.Microsoft.VisualBasic.HideModuleName(),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Friend Module SettingsAccessor

    ''' <summary>
    ''' Returns the default instance of the MySettings class.
    ''' </summary>
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>
    Friend Function GetSettings() As My.MySettings
        ' The same instance My.Settings returns, for code outside the My namespace.
        Return My.MySettings.Default
    End Function
End Module
