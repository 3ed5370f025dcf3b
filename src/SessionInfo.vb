''' <summary>
''' What the program knows about this run: its id, its licence and whether the data has changed.
''' The licence is asked for once, when the session starts.
''' </summary>
Friend NotInheritable Class SessionInfo

    Private ReadOnly sessionId As String = Guid.NewGuid().ToString("N")
    Private ReadOnly registration As New License()
    Private ReadOnly licensed As Boolean

    Friend Sub New()
        licensed = LicenseServer.RequestLicense(sessionId, registration)
    End Sub

    Friend Function GetID() As String
        Return sessionId
    End Function

    Friend ReadOnly Property IsLicensed As Boolean
        Get
            Return licensed
        End Get
    End Property

    Friend Function IsRegistered() As Boolean
        Return registration.LicenseInfo.Rows.Count > 0
    End Function

    Friend Function CustomerName() As String
        If Not IsRegistered() Then Return String.Empty
        Return registration.LicenseInfo.GetLicenseInfoRow(0).LicensedTo
    End Function

    ''' <summary>Whether the stored data differs from the data found when the program started.</summary>
    Friend Function DataChanged() As Boolean
        Return SettingsAccessor.GetSettings().Data <> SettingsAccessor.GetSettings().BackupData
    End Function
End Class
