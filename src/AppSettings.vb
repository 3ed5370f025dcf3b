Imports System.IO

''' <summary>
''' A store of files and directories under one root; every handle is a path relative to that root.
''' Globals.Storage and the settings provider each hold one.
''' </summary>
Friend MustInherit Class AppSettings

    Protected Sub New()
    End Sub

    Friend MustOverride Function GetRootDirectory() As String
    Friend MustOverride Function ListFiles(ByVal dirHandle As String) As List(Of String)
    Friend MustOverride Function ListDirectories(ByVal dirHandle As String) As List(Of String)
    Friend MustOverride Function ListFilesRecursive(ByVal dirHandle As String) As List(Of String)
    Friend MustOverride Sub AppendText(ByVal fileHandle As String, ByVal text As String)
    Friend MustOverride Sub AppendStream(ByVal fileHandle As String, ByVal data As MemoryStream)
    Friend MustOverride Function GetFileLength(ByVal fileHandle As String) As Long
    Friend MustOverride Sub DeletePath(ByVal fileHandle As String)
    Friend MustOverride Function ReadStream(ByVal fileHandle As String) As MemoryStream
    Friend MustOverride Function ReadText(ByVal fileHandle As String) As String
    Friend MustOverride Function CreateFileStream(ByVal fileHandle As String) As FileStream
    Friend MustOverride Sub WriteText(ByVal fileHandle As String, ByVal text As String)
    Friend MustOverride Sub WriteStream(ByVal fileHandle As String, ByVal data As MemoryStream)
    Friend MustOverride Sub CreateDirectory(ByVal dirHandle As String)
    Friend MustOverride Sub DeleteDirectoryRecursive(ByVal dirHandle As String)
    Friend MustOverride Sub RenameFile(ByVal fileHandle As String, ByVal newName As String)
    Friend MustOverride Sub RenameDirectory(ByVal dirHandle As String, ByVal newName As String)

    ''' <summary>
    ''' The store is opened when it is created and item folders sit at its root, so naming a
    ''' section changes nothing.
    ''' </summary>
    Friend Sub Open(ByVal section As String)
    End Sub

End Class
