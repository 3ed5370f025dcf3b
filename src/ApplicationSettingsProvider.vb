' Stores application settings as one text entry per setting, in a store chosen once when the
' provider is created. Every entry is keyed by the setting's name followed by "~!~", so
' GetPropertyValues reads and SetPropertyValues writes or deletes the same keys. A setting with no
' entry is returned with a Nothing serialized value. A setting saved at its default, or with
' nothing serialized, has its entry removed. Both calls ignore the context argument.
Imports System.Configuration
Imports System.Collections.Specialized
Imports System.Collections.ObjectModel
Imports System.Reflection
Imports System.IO

Public NotInheritable Class ApplicationSettingsProvider
    Inherits SettingsProvider

    ''' <summary>
    ''' Starts as the executing assembly's name; Initialize and the ApplicationName setter replace
    ''' it.
    ''' </summary>
    Private mApp As String = Assembly.GetExecutingAssembly.GetName.Name

    ''' <summary>
    ''' Assigned only in the constructor; every read, write and delete goes through it.
    ''' </summary>
    Private mProvider As AppSettings

    ''' <summary>
    ''' The folder beside the executable that makes BriteRenApp choose the file store (R._11)
    ''' selects it here too; otherwise settings go to isolated storage.
    ''' </summary>
    Public Sub New()
        If My.Computer.FileSystem.DirectoryExists(IO.Path.Combine(My.Application.Info.DirectoryPath, R._11)) Then
            mProvider = New FileSettingsStore()
            BriteRenApp.LogMessage(New String() {"XMLSettingsProvider", "Logging Enabled #1"})
        Else
            mProvider = New IsolatedFileStore()
            BriteRenApp.LogMessage(New String() {"XMLSettingsProvider", "Logging Disabled"})
        End If
    End Sub

    ''' <summary>
    ''' A Nothing name becomes the product name, and that same value becomes ApplicationName before
    ''' the base class is initialized with it.
    ''' </summary>
    Public Overrides Sub Initialize(ByVal name As String, ByVal values As System.Collections.Specialized.NameValueCollection)
        If name Is Nothing Then
            name = My.Application.Info.ProductName
        End If
        mApp = name
        MyBase.Initialize(mApp, values)
    End Sub

    Public Overrides Property ApplicationName() As String
        Get
            Return mApp
        End Get
        Set(ByVal value As String)
            mApp = value
        End Set
    End Property

    Public Overrides Function GetPropertyValues(ByVal context As System.Configuration.SettingsContext, ByVal collection As System.Configuration.SettingsPropertyCollection) As System.Configuration.SettingsPropertyValueCollection
        ' Only a Nothing collection is rejected; an empty one yields an empty result.
        If collection Is Nothing Then
            Throw New System.ArgumentNullException("collection cannot be nothing")
        End If

        Dim values As New SettingsPropertyValueCollection

        For Each setting As SettingsProperty In collection
            Dim value As New SettingsPropertyValue(setting)
            With mProvider
                ' The store's entry list is fetched again for each setting and searched for the
                ' suffixed key.
                If mProvider.ListFiles(String.Empty).IndexOf(setting.Name & "~!~") > -1 Then
                    value.SerializedValue = .ReadText(setting.Name & "~!~")
                    ' Marked clean so that loading alone does not count as a change to be saved.
                    value.IsDirty = False
                    values.Add(value)
                Else
                    ' A missing entry still yields a value, so every requested setting appears in
                    ' the result.
                    value.SerializedValue = Nothing
                    value.IsDirty = False
                    values.Add(value)
                End If
            End With
            BriteRenApp.LogMessage(New String() {"GetPropertyValues - setting.Name", setting.Name})
        Next

        Return values
    End Function

    Public Overrides Sub SetPropertyValues(ByVal context As System.Configuration.SettingsContext, ByVal collection As System.Configuration.SettingsPropertyValueCollection)
        If collection Is Nothing Then
            Throw New System.ArgumentNullException("collection cannot be nothing")
        End If
        With mProvider
            For Each value As SettingsPropertyValue In collection
                ' Example: a setting reset to its default loses its entry, so the next
                ' GetPropertyValues returns it with a Nothing serialized value.
                If value.UsingDefaultValue Or (value.SerializedValue Is Nothing) Then
                    .DeletePath(value.Name & "~!~")
                Else
                    ' Only the ToString text of the serialized value is stored.
                    .WriteText(value.Name & "~!~", value.SerializedValue.ToString)
                End If
                BriteRenApp.LogMessage(New String() {"SetPropertyValues - value.Name", value.Name})
            Next
        End With
    End Sub

End Class
