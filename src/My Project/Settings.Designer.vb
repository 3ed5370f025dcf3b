Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' The user's settings, kept by ApplicationSettingsProvider as entries in the settings store.
    ''' </summary>
    <Global.System.Configuration.SettingsProvider(GetType(Global.BriteRen.ApplicationSettingsProvider))>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>The data set as encrypted XML.</summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Data() As String
            Get
                Return CType(Me("Data"), String)
            End Get
            Set(ByVal value As String)
                Me("Data") = value
            End Set
        End Property

        ''' <summary>Data as it was found at the start of the session, for Rollback Changes.</summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property BackupData() As String
            Get
                Return CType(Me("BackupData"), String)
            End Get
            Set(ByVal value As String)
                Me("BackupData") = value
            End Set
        End Property

        ''' <summary>The data key, encrypted with the user's password; empty until the first start.</summary>
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property EKey() As String
            Get
                Return CType(Me("EKey"), String)
            End Get
            Set(ByVal value As String)
                Me("EKey") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property PromptForceEmulation() As Boolean
            Get
                Return CType(Me("PromptForceEmulation"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("PromptForceEmulation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LastMenu() As String
            Get
                Return CType(Me("LastMenu"), String)
            End Get
            Set(ByVal value As String)
                Me("LastMenu") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ShowArchivedItems() As Boolean
            Get
                Return CType(Me("ShowArchivedItems"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ShowArchivedItems") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property MainLayout() As String
            Get
                Return CType(Me("MainLayout"), String)
            End Get
            Set(ByVal value As String)
                Me("MainLayout") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AutoBackup() As Boolean
            Get
                Return CType(Me("AutoBackup"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoBackup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ShowReloadingComponentData() As Boolean
            Get
                Return CType(Me("ShowReloadingComponentData"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ShowReloadingComponentData") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LastBackupLocation() As String
            Get
                Return CType(Me("LastBackupLocation"), String)
            End Get
            Set(ByVal value As String)
                Me("LastBackupLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LastExportLocation() As String
            Get
                Return CType(Me("LastExportLocation"), String)
            End Get
            Set(ByVal value As String)
                Me("LastExportLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ReportLocation() As String
            Get
                Return CType(Me("ReportLocation"), String)
            End Get
            Set(ByVal value As String)
                Me("ReportLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ReportTitle() As String
            Get
                Return CType(Me("ReportTitle"), String)
            End Get
            Set(ByVal value As String)
                Me("ReportTitle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ReportCustomStyleSheetLocation() As String
            Get
                Return CType(Me("ReportCustomStyleSheetLocation"), String)
            End Get
            Set(ByVal value As String)
                Me("ReportCustomStyleSheetLocation") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.BriteRen.My.MySettings
            Get
                Return Global.BriteRen.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
