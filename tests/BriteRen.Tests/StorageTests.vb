Imports System.IO
Imports System.Text

''' <summary>
''' The operations the program's callers use on both stores: the file store chosen by the folder
''' beside the executable, and isolated storage.
''' </summary>
<Collection("UI")>
Public Class StorageTests

    ''' <summary>
    ''' Each Object() is one argument set, so the theory runs once per store kind.
    ''' </summary>
    Public Shared ReadOnly Property Stores As IEnumerable(Of Object())
        Get
            Return {New Object() {"file"}, New Object() {"isolated"}}
        End Get
    End Property

    Private Shared Function Open(ByVal kind As String) As AppSettings
        TestEnvironment.Reset()
        ' The CType gives both branches of If the common type AppSettings.
        Dim store As AppSettings = If(kind = "file", CType(New FileSettingsStore(), AppSettings), New IsolatedFileStore())
        ' Empties whatever the chosen store already holds: subfolders first, then the files at the
        ' root.
        For Each folder As String In store.ListDirectories(String.Empty)
            store.DeleteDirectoryRecursive(folder)
        Next
        For Each name As String In store.ListFiles(String.Empty)
            store.DeletePath(name)
        Next
        Return store
    End Function

    <Theory, MemberData(NameOf(Stores))>
    Public Sub FilesAndFoldersAreWrittenListedRenamedAndDeleted(ByVal kind As String)
        Dim store As AppSettings = Open(kind)
        store.WriteText("Data~!~", "settings")
        store.CreateDirectory("7")
        store.WriteStream("7/photo.jpg", New MemoryStream(Encoding.ASCII.GetBytes("jpeg")))
        ' Folder 8 was never created; writing through CreateFileStream must still produce the file
        ' and make the folder list.
        Using fs As FileStream = store.CreateFileStream("8/restored.bin")
            fs.WriteByte(1)
        End Using

        Assert.Equal({"Data~!~"}, store.ListFiles(String.Empty).ToArray())
        ' Folder order is not relied on, hence OrderBy.
        Assert.Equal({"7", "8"}, store.ListDirectories(String.Empty).OrderBy(Function(n) n).ToArray())
        ' Backslashes are replaced so that both stores' separators compare alike.
        Assert.Equal({"7/photo.jpg", "8/restored.bin", "Data~!~"}, store.ListFilesRecursive(String.Empty).Select(Function(n) n.Replace("\", "/")).OrderBy(Function(n) n).ToArray())
        Assert.Equal("settings", store.ReadText("Data~!~"))
        ' "jpeg" is four ASCII bytes.
        Assert.Equal(4L, store.GetFileLength("7/photo.jpg"))

        ' The new name is bare, and the file stays in folder 7.
        store.RenameFile("7/photo.jpg", "front.jpg")
        Assert.Equal({"front.jpg"}, store.ListFiles("7").ToArray())
        Assert.Equal("jpeg", Encoding.ASCII.GetString(store.ReadStream("7/front.jpg").ToArray()))

        store.DeletePath("7/front.jpg.thumb")
        store.DeletePath("7/front.jpg")
        store.DeleteDirectoryRecursive("8")
        store.DeleteDirectoryRecursive("missing")
        Assert.Empty(store.ListFiles("7"))
        Assert.Equal({"7"}, store.ListDirectories(String.Empty).ToArray())
    End Sub

    <Fact>
    Public Sub SettingsSurviveASaveAndANewRead()
        TestEnvironment.Reset()
        Dim settings As Global.BriteRen.My.MySettings = SettingsAccessor.GetSettings()
        ' A fresh store gives the defaults: an empty string and False.
        Assert.Equal(String.Empty, settings.LastMenu)
        Assert.False(settings.AutoBackup)
        settings.LastMenu = "ammunition"
        settings.AutoBackup = True
        settings.Save()
        ' The saved value is stored as text under the setting's name plus ~!~.
        Assert.Equal("ammunition", Globals.Storage.ReadText("LastMenu~!~"))

        settings.LastMenu = "changed"
        ' Reload discards the unsaved "changed" and reads the saved values back.
        settings.Reload()
        Assert.Equal("ammunition", settings.LastMenu)
        Assert.True(settings.AutoBackup)
    End Sub
End Class
