Imports System.IO
Imports System.Text

''' <summary>
''' Keeps each file in the folder beside the executable that selects this store; handles are paths
''' relative to that folder and may use "/" or "\".
''' </summary>
Friend NotInheritable Class FileSettingsStore
    Inherits AppSettings

    ''' <summary>
    ''' Resolved once per instance; every handle below is made absolute under this folder.
    ''' </summary>
    Private ReadOnly root As String = Path.Combine(My.Application.Info.DirectoryPath, R._11)

    Private Function FullPath(ByVal handle As String) As String
        ' Both separators become the platform one, so "page/name.ext" and "page\name.ext" reach
        ' the same file.
        Return Path.Combine(root, handle.Replace("\"c, Path.DirectorySeparatorChar).Replace("/"c, Path.DirectorySeparatorChar))
    End Function

    Friend Overrides Function GetRootDirectory() As String
        Return root
    End Function

    ''' <summary>
    ''' Returns bare names, not handles; a missing folder gives an empty list instead of an error.
    ''' </summary>
    Friend Overrides Function ListFiles(ByVal dirHandle As String) As List(Of String)
        Dim names As New List(Of String)
        If Directory.Exists(FullPath(dirHandle)) Then
            For Each name As String In Directory.GetFiles(FullPath(dirHandle))
                names.Add(Path.GetFileName(name))
            Next
        End If
        Return names
    End Function

    Friend Overrides Function ListDirectories(ByVal dirHandle As String) As List(Of String)
        Dim names As New List(Of String)
        If Directory.Exists(FullPath(dirHandle)) Then
            For Each name As String In Directory.GetDirectories(FullPath(dirHandle))
                names.Add(Path.GetFileName(name))
            Next
        End If
        Return names
    End Function

    Friend Overrides Function ListFilesRecursive(ByVal dirHandle As String) As List(Of String)
        ' Each call returns a new list, so adding to it here cannot change another caller's list.
        Dim list As List(Of String) = Me.ListFiles(dirHandle)
        For Each dir As String In Me.ListDirectories(dirHandle)
            For Each entry As String In Me.ListFilesRecursive(Path.Combine(dirHandle, dir))
                ' Entries are relative to dirHandle. For example, "a" holding file "x" and folder
                ' "b" with file "y" gives "x", then "b" combined with "y".
                list.Add(Path.Combine(dir, entry))
            Next
        Next
        Return list
    End Function

    Friend Overrides Sub AppendText(ByVal fileHandle As String, ByVal text As String)
        ' ASCII turns each non-ASCII character into "?".
        File.AppendAllText(FullPath(fileHandle), text, Encoding.ASCII)
    End Sub

    Friend Overrides Sub AppendStream(ByVal fileHandle As String, ByVal data As MemoryStream)
        ' Append mode creates a missing file. WriteTo writes the stream's whole contents whatever
        ' its Position is.
        Using fs As New FileStream(FullPath(fileHandle), FileMode.Append, FileAccess.Write)
            data.WriteTo(fs)
        End Using
    End Sub

    Friend Overrides Function GetFileLength(ByVal fileHandle As String) As Long
        Return New FileInfo(FullPath(fileHandle)).Length
    End Function

    ''' <summary>
    ''' A folder is removed with everything in it, a file on its own, and a missing path is ignored.
    ''' </summary>
    Friend Overrides Sub DeletePath(ByVal fileHandle As String)
        If Directory.Exists(FullPath(fileHandle)) Then
            Directory.Delete(FullPath(fileHandle), True)
        ElseIf File.Exists(FullPath(fileHandle)) Then
            File.Delete(FullPath(fileHandle))
        End If
    End Sub

    Friend Overrides Function ReadStream(ByVal fileHandle As String) As MemoryStream
        ' The file is read whole into memory, and the returned stream starts at position 0.
        Return New MemoryStream(File.ReadAllBytes(FullPath(fileHandle)))
    End Function

    Friend Overrides Function ReadText(ByVal fileHandle As String) As String
        Return File.ReadAllText(FullPath(fileHandle))
    End Function

    Friend Overrides Function CreateFileStream(ByVal fileHandle As String) As FileStream
        ' Parent folders are created first. Create mode empties an existing file, and the caller
        ' owns the returned stream and must dispose it.
        Directory.CreateDirectory(Path.GetDirectoryName(FullPath(fileHandle)))
        Return New FileStream(FullPath(fileHandle), FileMode.Create)
    End Function

    Friend Overrides Sub WriteText(ByVal fileHandle As String, ByVal text As String)
        ' Unlike CreateFileStream, the parent folder must already exist.
        File.WriteAllText(FullPath(fileHandle), text, Encoding.ASCII)
    End Sub

    Friend Overrides Sub WriteStream(ByVal fileHandle As String, ByVal data As MemoryStream)
        ' ToArray copies every byte regardless of the stream's Position.
        File.WriteAllBytes(FullPath(fileHandle), data.ToArray())
    End Sub

    Friend Overrides Sub CreateDirectory(ByVal dirHandle As String)
        Directory.CreateDirectory(FullPath(dirHandle))
    End Sub

    Friend Overrides Sub DeleteDirectoryRecursive(ByVal dirHandle As String)
        If Directory.Exists(FullPath(dirHandle)) Then
            Directory.Delete(FullPath(dirHandle), True)
        End If
    End Sub

    Friend Overrides Sub RenameFile(ByVal fileHandle As String, ByVal newName As String)
        ' newName is a bare name, so the file stays in its folder. File.Move throws if the source
        ' is missing or the target exists.
        File.Move(FullPath(fileHandle), Path.Combine(Path.GetDirectoryName(FullPath(fileHandle)), newName))
    End Sub

    Friend Overrides Sub RenameDirectory(ByVal dirHandle As String, ByVal newName As String)
        ' Unlike RenameFile, a missing folder is skipped silently.
        If Directory.Exists(FullPath(dirHandle)) Then
            Directory.Move(FullPath(dirHandle), Path.Combine(Path.GetDirectoryName(FullPath(dirHandle)), newName))
        End If
    End Sub
End Class
