' Implements the AppSettings file operations over a .NET isolated storage store, opened once in a
' constructor and held in the store field that the other members work through. Reads hand back
' in-memory streams, and text is written as ASCII bytes. The listing and delete methods recurse by
' combining relative paths with a "*" pattern. Renaming leaves the isolated storage API: it
' resolves the store's physical root by reflection and renames through the ordinary file system,
' so those calls depend on GetRootDirectory returning a path.
Imports System
Imports System.IO
Imports System.IO.IsolatedStorage
Imports System.Text

Friend NotInheritable Class IsolatedFileStore
    Inherits AppSettings

    ''' <summary>
    ''' Default scope is user, domain and assembly; the parameterless constructor keeps it, while
    ''' the other constructor replaces it before the store is opened.
    ''' </summary>
    Private storageScope As IsolatedStorageScope = IsolatedStorageScope.User Or IsolatedStorageScope.Domain Or IsolatedStorageScope.Assembly
    Private store As IsolatedStorageFile

    Friend Sub New(ByVal scope As IsolatedStorageScope)
        MyBase.New()
        storageScope = scope
        ' Opening the store here means every later call on this instance shares one store object.
        store = IsolatedStorageFile.GetStore(storageScope, Nothing, Nothing)
    End Sub

    Friend Sub New()
        MyBase.New()
        store = IsolatedStorageFile.GetStore(storageScope, Nothing, Nothing)
    End Sub

    Friend Overrides Function GetRootDirectory() As String
        Try
            ' Reads a non-public member of the store: the field on the .NET Framework, the Root
            ' property under Mono. Any other failure returns Nothing, and the rename methods build
            ' on this path.
            Dim field As Reflection.FieldInfo = store.GetType.GetField("m_InfoFile", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            ' If the property is also absent, GetProperty yields Nothing and the call throws,
            ' which the Catch turns into a Nothing result.
            If field Is Nothing Then Return store.GetType.GetProperty("Root", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(store, Nothing).ToString
            Return field.GetValue(store).ToString
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Friend Function GetStore() As IsolatedStorageFile
        Return store
    End Function

    Friend Overrides Function ListFiles(ByVal dirHandle As String) As List(Of String)
        ' Returns bare names, not paths; a dirHandle of "logs" becomes the pattern "logs\*" on
        ' Windows.
        Return New List(Of String)(store.GetFileNames(Path.Combine(dirHandle, "*")))
    End Function

    Friend Overrides Function ListDirectories(ByVal dirHandle As String) As List(Of String)
        Return New List(Of String)(store.GetDirectoryNames(Path.Combine(dirHandle, "*")))
    End Function

    Friend Overrides Function ListFilesRecursive(ByVal dirHandle As String) As List(Of String)
        Dim list As List(Of String) = New List(Of String)

        ' Entries come back relative to dirHandle: with subfolder "a" holding "b.txt", the
        ' recursive call on "root\a" returns "b.txt", stored as "a\b.txt".
        list.AddRange(Me.ListFiles(dirHandle))
        Dim dirList As List(Of String) = Me.ListDirectories(dirHandle)

        For Each dir As String In dirList
            Dim entry As String
            For Each entry In Me.ListFilesRecursive(Path.Combine(dirHandle, dir))
                list.Add(Path.Combine(dir, entry))
            Next
        Next

        Return list
    End Function

    Friend Overrides Sub AppendText(ByVal fileHandle As String, ByVal text As String)
        ' ASCIIEncoding replaces each non-ASCII character with "?", so such text does not
        ' round-trip.
        Using ms As New MemoryStream(New ASCIIEncoding().GetBytes(text))
            AppendStream(fileHandle, ms)
        End Using
    End Sub

    Friend Overrides Sub AppendStream(ByVal fileHandle As String, ByVal data As MemoryStream)
        ' FileMode.Append creates a missing file and writes after any existing bytes, unlike
        ' WriteStream.
        Using fs As New IsolatedStorageFileStream(fileHandle, FileMode.Append, FileAccess.Write, store)
            Dim bytes() As Byte = data.ToArray
            fs.Write(bytes, 0, bytes.Length)
        End Using
    End Sub

    Friend Overrides Function GetFileLength(ByVal fileHandle As String) As Long
        Using fs As New IsolatedStorageFileStream(fileHandle, FileMode.Open, store)
            Return fs.Length
        End Using
    End Function

    Friend Overrides Sub DeletePath(ByVal fileHandle As String)
        ' An exact name matches only an existing directory, so a zero count treats the handle as a
        ' file; a missing path also lands here and the failed delete is swallowed.
        If store.GetDirectoryNames(fileHandle).Length = 0 Then
            Try
                store.DeleteFile(fileHandle)
            Catch ex As Exception
            End Try
        Else
            'recursive delete
            Dim subDirs() As String = store.GetDirectoryNames(Path.Combine(fileHandle, "*"))
            ' Subdirectories and then files are removed first, so the directory is empty before
            ' DeleteDirectory, whose failure is also swallowed.
            For Each dir As String In subDirs
                Me.DeletePath(Path.Combine(fileHandle, dir))
            Next
            'delete files in this dir
            Dim subFiles() As String = store.GetFileNames(Path.Combine(fileHandle, "*"))
            For Each file As String In subFiles
                Me.DeletePath(Path.Combine(fileHandle, file))
            Next
            Try
                store.DeleteDirectory(fileHandle)
            Catch ex As Exception

            End Try
        End If
    End Sub

    Friend Overrides Function ReadStream(ByVal fileHandle As String) As MemoryStream
        ' A missing file raises FileNotFoundException before any stream is opened.
        If store.GetFileNames(fileHandle).Length = 0 Then
            Throw New FileNotFoundException
        Else
            Dim data As MemoryStream
            Using fs As IsolatedStorageFileStream = New IsolatedStorageFileStream(fileHandle, FileMode.Open, store)
                ' An upper bound of Length - 1 gives exactly Length bytes; an empty file gives
                ' bound -1, an empty array.
                Dim bytes(CInt(fs.Length - 1)) As Byte
                fs.Read(bytes, 0, CInt(fs.Length))
                data = New MemoryStream(bytes)
            End Using
            Return data
        End If

    End Function

    Friend Overrides Function ReadText(ByVal fileHandle As String) As String
        Dim data As MemoryStream = Me.ReadStream(fileHandle)
        ' StreamReader honours a byte order mark, otherwise reads UTF-8, which decodes the ASCII
        ' written by WriteText unchanged.
        Dim reader As StreamReader = New StreamReader(data)
        Return reader.ReadToEnd
    End Function

    Friend Overrides Function CreateFileStream(ByVal fileHandle As String) As FileStream
        ' Only a forward slash triggers parent creation, so "data/x.csv" first creates "data";
        ' FileMode.Create then truncates any existing file.
        If fileHandle.Contains("/") Then
            Me.CreateDirectory(IO.Path.GetDirectoryName(fileHandle))
        End If
        Return New IsolatedStorageFileStream(fileHandle, FileMode.Create, store)
    End Function

    Friend Overrides Sub WriteText(ByVal fileHandle As String, ByVal text As String)
        Using ms As New MemoryStream(New ASCIIEncoding().GetBytes(text))
            WriteStream(fileHandle, ms)
        End Using
    End Sub

    Friend Overrides Sub WriteStream(ByVal fileHandle As String, ByVal data As MemoryStream)
        ' FileMode.Create replaces existing content, whereas AppendStream adds to it.
        Using fs As New IsolatedStorageFileStream(fileHandle, FileMode.Create, store)
            Dim bytes() As Byte = data.ToArray
            fs.Write(bytes, 0, bytes.Length)
        End Using
    End Sub

    Friend Overrides Sub CreateDirectory(ByVal dirHandle As String)
        store.CreateDirectory(dirHandle)
    End Sub

    Friend Overrides Sub DeleteDirectoryRecursive(ByVal dirHandle As String)
        ' Nothing happens unless the directory exists; unlike DeletePath, a failing
        ' DeleteDirectory here propagates to the caller.
        If store.GetDirectoryNames(dirHandle).Length > 0 Then
            For Each file As String In Me.ListFiles(dirHandle)
                Me.DeletePath(Path.Combine(dirHandle, file))
            Next
            For Each dir As String In Me.ListDirectories(dirHandle)
                Me.DeleteDirectoryRecursive(Path.Combine(dirHandle, dir))
            Next
            store.DeleteDirectory(dirHandle)
        End If
    End Sub

    Friend Overrides Sub RenameFile(ByVal fileHandle As String, ByVal newName As String)
        ' The root turns the store-relative handle into a real path, and newName must be a bare
        ' name; a Nothing root makes Path.Combine throw.
        My.Computer.FileSystem.RenameFile(Path.Combine(Me.GetRootDirectory, fileHandle), newName)
    End Sub

    Friend Overrides Sub RenameDirectory(ByVal dirHandle As String, ByVal newName As String)
        ' A missing directory is skipped silently here, whereas RenameFile makes no such check.
        If Directory.Exists(Path.Combine(Me.GetRootDirectory, dirHandle)) Then
            My.Computer.FileSystem.RenameDirectory(Path.Combine(Me.GetRootDirectory, dirHandle), newName)
        End If
    End Sub
End Class
