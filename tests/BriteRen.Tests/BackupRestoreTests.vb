Imports System.IO
Imports System.Text

''' <summary>
''' Backup, automatic backup and restore, through FBackupRestore as the main window shows it: the
''' save and open dialogs (Mono's own file dialog forms) are answered by typing the path into the
''' focused file name box, as a user would.
''' </summary>
<Collection("UI")>
Public Class BackupRestoreTests
    Implements IDisposable

    ''' <summary>
    ''' A folder unique to each test instance: the Guid in "N" format adds 32 hex digits without
    ''' hyphens, so no two runs share backups, and Dispose deletes it with everything in it.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "backup-tests-" & Guid.NewGuid().ToString("N"))

    ''' <summary>
    ''' xUnit builds a new instance for every test, so each test starts with its own empty folder.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(folder)
    End Sub

    ''' <summary>
    ''' Source for MemberData: each Object array is one argument list, so every theory that uses it
    ''' runs once on the file store and once on the isolated store.
    ''' </summary>
    Public Shared ReadOnly Property Stores As IEnumerable(Of Object())
        Get
            Return {New Object() {"file"}, New Object() {"isolated"}}
        End Get
    End Property

    ''' <summary>
    ''' A fresh program state on the file store, or on an emptied isolated store, with the file
    ''' dialogs opening in the test folder.
    ''' </summary>
    Private Sub UseStore(ByVal kind As String)
        TestEnvironment.Reset()
        SettingsAccessor.GetSettings().LastBackupLocation = folder
        ' The isolated store is emptied here. Directories go first with their contents, so the
        ' file pass only meets what is left at the top level.
        If kind = "isolated" Then
            Globals.Storage = New IsolatedFileStore()
            For Each name As String In Globals.Storage.ListDirectories(String.Empty)
                Globals.Storage.DeleteDirectoryRecursive(name)
            Next
            For Each name As String In Globals.Storage.ListFiles(String.Empty)
                Globals.Storage.DeletePath(name)
            Next
        End If
    End Sub

    ''' <summary>Every file of the store with its bytes, by name.</summary>
    Private Shared Function StoreContents() As SortedDictionary(Of String, String)
        ' Sorting by name lets two snapshots compare equal with Assert.Equal whatever order the
        ' store lists its files in. Base64 turns each file's bytes into a string that compares by
        ' value. Add throws on a repeated name.
        Dim contents As New SortedDictionary(Of String, String)
        For Each name As String In Globals.Storage.ListFilesRecursive(String.Empty)
            contents.Add(name, Convert.ToBase64String(Globals.Storage.ReadStream(name).ToArray()))
        Next
        Return contents
    End Function

    Private Shared Sub AddPhoto(ByVal id As Integer, ByVal name As String, ByVal bytes As Byte())
        ' Photos live in a directory named after the item id, as "id/name" with a forward slash.
        ' The directory is created before the write.
        Globals.Storage.CreateDirectory(id.ToString())
        Globals.Storage.WriteStream(id.ToString() & "/" & name, New MemoryStream(bytes))
    End Sub

    ''' <summary>Clicks OK in the message whose main text ends with instruction.</summary>
    Private Shared Function Message(ByVal driver As DialogDriver, ByVal instruction As String) As DialogDriver
        ' The predicate picks the form by its label text and the action clicks its OK button. The
        ' driver is returned, so calls can be chained.
        Return driver.Answer(Function(f) HasLabel(f, instruction), Sub(f) TestEnvironment.Click(f, "OK"))
    End Function

    Private Shared Function HasLabel(ByVal parent As Control, ByVal text As String) As Boolean
        For Each c As Control In parent.Controls
            ' Searches depth first through nested containers. EndsWith lets the caller give only
            ' the closing words of a longer message.
            If (TypeOf c Is Label AndAlso c.Text.EndsWith(text)) OrElse HasLabel(c, text) Then Return True
        Next
        Return False
    End Function

    Private Shared Function Run(ByVal action As FBackupRestore.BackupRestoreAction, ByVal driver As DialogDriver) As DialogResult
        ' ShowDialog blocks until the form closes, while the driver answers each dialog it opens.
        ' Afterwards every queued answer must have been used, and the failure text lists the forms
        ' seen.
        Using form As New FBackupRestore()
            form.Action = action
            Dim result As DialogResult = form.ShowDialog()
            Assert.True(driver.Pending = 0, String.Join(", ", driver.Seen))
            Return result
        End Using
    End Function

    <Theory, MemberData(NameOf(Stores))>
    Public Sub RestoreBringsBackWhatTheBackupHeld(ByVal kind As String)
        UseStore(kind)
        TestEnvironment.SetReturningUser()
        Dim id As Integer = TestEnvironment.AddItem("firearm", "Backed up rifle")
        AddPhoto(id, "front.jpg", Encoding.ASCII.GetBytes("front photo"))
        ' A name past the 100 bytes of a plain tar header, and an empty file.
        AddPhoto(id, New String("x"c, 120) & ".jpg", Encoding.ASCII.GetBytes("long name"))
        AddPhoto(id, "empty.txt", New Byte() {})
        Dim backup As String = Path.Combine(folder, "Backup.tgz")
        Using driver As New DialogDriver()
            driver.FileDialog(backup, "Save")
            ' Answers are queued in the order the forms appear: the save dialog first, then the
            ' confirmation.
            Message(driver, "Backup created")
            Run(FBackupRestore.BackupRestoreAction.Backup, driver)
        End Using
        ' Snapshot of the store and of the saved data right after the backup, compared later with
        ' the state after the restore.
        Dim backedUp As SortedDictionary(Of String, String) = StoreContents()
        Dim data As String = SettingsAccessor.GetSettings().Data

        ' Changes after the backup: another item with a photo, and the first photo deleted.
        Dim other As Integer = TestEnvironment.AddItem("firearm", "Bought later")
        AddPhoto(other, "later.jpg", Encoding.ASCII.GetBytes("later photo"))
        Globals.Storage.DeletePath(id.ToString() & "/front.jpg")
        SettingsAccessor.GetSettings().Data = DataSetXmlHelper.GetDataSetXml(Globals.StorageData)
        ' Saved, so the restore has to overwrite settings that differ from the backup.
        SettingsAccessor.GetSettings().Save()

        Using driver As New DialogDriver()
            driver.FileDialog(backup, "Open")
            Message(driver, "Backup Restored")
            Assert.Equal(DialogResult.OK, Run(FBackupRestore.BackupRestoreAction.Restore, driver))
        End Using
        ' The later item's photo is gone and front.jpg is back, so the store matches the snapshot
        ' byte for byte.
        Assert.Equal(backedUp, StoreContents())
        If kind = "file" Then
            ' Only the file store holds the settings in this process; the next start reads them.
            Assert.Contains("Data~!~", backedUp.Keys)
            Assert.Contains("EKey~!~", backedUp.Keys)
            ' Reload reads the restored settings, so Data must equal the text saved when the
            ' backup was made.
            SettingsAccessor.GetSettings().Reload()
            Assert.Equal(data, SettingsAccessor.GetSettings().Data)
            Dim restored As New StorageDataSet()
            ' The restored data holds only the item that existed at backup time; "Bought later"
            ' must be gone.
            DataSetXmlHelper.LoadDataSetXml(restored, SettingsAccessor.GetSettings().Data)
            Assert.Equal({"Backed up rifle"}, restored.GetItemTable().Rows.Cast(Of StorageDataSet.ItemRow)().Select(Function(r) r.Name).ToArray())
        End If
    End Sub

    <Fact>
    Public Sub CancelledBackupWritesNothingAndKeepsTheBackupFolder()
        UseStore("file")
        Using driver As New DialogDriver()
            ' The file dialog form is matched by its type name and answered with Cancel.
            driver.Answer(Function(f) f.GetType().Name = "DialogForm", Sub(f) TestEnvironment.Click(f, "Cancel"))
            Run(FBackupRestore.BackupRestoreAction.Backup, driver)
        End Using
        Assert.Empty(Directory.GetFiles(folder))
        ' The automatic backup on close goes to this folder.
        Assert.Equal(folder, SettingsAccessor.GetSettings().LastBackupLocation)
    End Sub

    ''' <summary>
    ''' Runs against both archive formats, which are picked by extension.
    ''' </summary>
    <Theory>
    <InlineData(".tgz")>
    <InlineData(".sw3licb")>
    Public Sub RestoreWritesNoEntryOutsideTheStore(ByVal extension As String)
        UseStore("file")
        Dim rooted As String = Path.Combine(folder, "rooted.txt")
        ' Five crafted names: a parent reference, a climb out through a subfolder, an absolute
        ' path into the test folder, a drive-relative name, and the one name that stays inside the
        ' store.
        Dim names() As String = {"../outside.txt", "7/../../outside2.txt", rooted, "C:drive.txt", "7/inside.txt"}
        Dim archive As String = Path.Combine(folder, "crafted" & extension)
        Using writer As ArchiveFile = ArchiveFile.Create(archive, "00000000")
            For Each name As String In names
                ' Each entry holds its own name as its content.
                writer.Write(ArchiveFile.EntryOptions.None, name, New MemoryStream(Encoding.ASCII.GetBytes(name)), Now, String.Empty)
            Next
        End Using

        Using driver As New DialogDriver()
            driver.FileDialog(archive, "Open")
            Message(driver, "Backup Restored")
            Assert.Equal(DialogResult.OK, Run(FBackupRestore.BackupRestoreAction.Restore, driver))
        End Using
        ' The restore still succeeds, but every escaping name is dropped and only the inside entry
        ' is written.
        Assert.Equal({"7/inside.txt"}, Globals.Storage.ListFilesRecursive(String.Empty).ToArray())
        ' A "../" name would land beside the store folder, so the escaped files are looked for
        ' there.
        Dim parent As String = Path.GetDirectoryName(TestEnvironment.StoreFolder)
        Assert.False(File.Exists(Path.Combine(parent, "outside.txt")))
        Assert.False(File.Exists(Path.Combine(parent, "outside2.txt")))
        Assert.False(File.Exists(rooted))
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowMakesTheAutomaticBackup()
        UseStore("file")
        TestEnvironment.SetReturningUser()
        ' Automatic backup is turned on and saved, so the main window finds it when it loads.
        SettingsAccessor.GetSettings().AutoBackup = True
        SettingsAccessor.GetSettings().Save()
        Using driver As New DialogDriver(), main As New FMain()
            driver.EnterPassword()
            main.Show()
            Assert.True(main.IsLoaded)
            main.Close()
            ' Only the password prompt may appear; the backup on close shows no dialog of its own.
            Assert.Empty(driver.Seen.Where(Function(s) Not s.StartsWith("FPassword")))
        End Using
        ' The automatic backup lands in LastBackupLocation under a name matching Backup-*.tgz, and
        ' exactly one must exist.
        Dim backups() As String = Directory.GetFiles(folder, "Backup-*.tgz")
        Assert.Single(backups)
        Using reader As ArchiveFile = ArchiveFile.Open(backups(0), FileAccess.Read)
            ' Entry names are compared with the store's file list, both sorted, so the order
            ' inside the archive does not matter.
            Assert.Equal(Globals.Storage.ListFilesRecursive(String.Empty).OrderBy(Function(n) n),
                         reader.ReadAll().Select(Function(e) e.FileName).OrderBy(Function(n) n))
        End Using
    End Sub

    <Fact>
    Public Sub AFileThatWouldPassInt32MaxValueStartsTheNextArchive()
        UseStore("file")
        TestEnvironment.SetReturningUser()
        ' A sparse file: its length counts, but its blocks are never written.
        Directory.CreateDirectory(Path.Combine(TestEnvironment.StoreFolder, "9"))
        Using big As New FileStream(Path.Combine(TestEnvironment.StoreFolder, "9", "video.mp4"), FileMode.Create)
            ' Int32.MaxValue + 1L is 2147483648 bytes, one past the largest Integer. The L makes
            ' the sum a Long, so it does not overflow.
            big.SetLength(Int32.MaxValue + 1L)
        End Using
        Dim backup As String = Path.Combine(folder, "Backup.tgz")
        Using driver As New DialogDriver()
            driver.FileDialog(backup, "Save")
            ' Reading a file past 2 GB into memory fails, which ends the backup.
            Message(driver, "Unable to create backup")
            Run(FBackupRestore.BackupRestoreAction.Backup, driver)
        End Using
        ' The files before it make a complete first archive; the second one was started for it.
        Using reader As ArchiveFile = ArchiveFile.Open(backup, FileAccess.Read)
            ' ListFiles is not recursive, so this checks that the first archive holds exactly the
            ' top-level files, without the 9 folder's video.
            Assert.Equal(Globals.Storage.ListFiles(String.Empty).OrderBy(Function(n) n),
                         reader.ReadAll().Select(Function(e) e.FileName).OrderBy(Function(n) n))
        End Using
        ' The second archive's name is the first one with "2" appended, here Backup.tgz2.
        Assert.True(File.Exists(backup & "2"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The isolated store is removed whole and the file store is put back in Globals.Storage,
        ' so the next test does not start on it.
        Directory.Delete(folder, True)
        If TypeOf Globals.Storage Is IsolatedFileStore Then
            DirectCast(Globals.Storage, IsolatedFileStore).GetStore().Remove()
            Globals.Storage = New FileSettingsStore()
        End If
    End Sub
End Class
