Imports System.IO
Imports System.IO.Compression
Imports System.Text
Imports ICSharpCode.SharpZipLib.Tar

''' <summary>
''' The backup archive: a gzip-compressed tar file, which RestoreSettings reads back through a
''' GZipStream and tar_cs.TarReader. Entry names are stored exactly as given
''' (either separator), in UTF-8; names over 100 bytes get a GNU long-name entry.
''' </summary>
Friend NotInheritable Class ArchiveFile
    Implements IDisposable

    Friend Enum EntryOptions
        None
    End Enum

    Friend NotInheritable Class ArchiveEntry
        Friend ReadOnly FileName As String
        ' Where the entry's data starts in the file, and its length in bytes.
        Friend ReadOnly DataOffset As Long
        Friend ReadOnly Size As Long

        Friend Sub New(ByVal fileName As String, ByVal dataOffset As Long, ByVal size As Long)
            Me.FileName = fileName
            Me.DataOffset = dataOffset
            Me.Size = size
        End Sub
    End Class

    ' One 512-byte block per record, instead of SharpZipLib's 20: less is held back while writing
    ' (see GetCurrentSize), and after a header is read the file position is at the entry's data.
    Private Const BlockFactor As Integer = 1

    Private ReadOnly file As FileStream
    Private ReadOnly tarOutput As TarOutputStream
    Private hasEntries As Boolean

    Private Sub New(ByVal file As FileStream, ByVal tarOutput As TarOutputStream)
        Me.file = file
        Me.tarOutput = tarOutput
    End Sub

    ''' <summary>
    ''' Creates (or overwrites) an empty archive for writing. The meaning of the string argument
    ''' is unknown; it is ignored.
    ''' </summary>
    Friend Shared Function Create(ByVal path As String, ByVal s As String) As ArchiveFile
        Dim file As New FileStream(path, FileMode.Create, FileAccess.Write)
        Return New ArchiveFile(file, New TarOutputStream(New GZipStream(file, CompressionMode.Compress), BlockFactor, Encoding.UTF8))
    End Function

    Friend Shared Function Open(ByVal path As String, ByVal access As FileAccess) As ArchiveFile
        ' The tar is unpacked to a temporary file, deleted when it is closed, so that entries can
        ' be read at their offsets.
        Dim tar As New FileStream(System.IO.Path.GetTempFileName(), FileMode.Create, FileAccess.ReadWrite, FileShare.None, 4096, FileOptions.DeleteOnClose)
        Using gzip As New GZipStream(New FileStream(path, FileMode.Open, access, FileShare.Read), CompressionMode.Decompress)
            gzip.CopyTo(tar)
        End Using
        Return New ArchiveFile(tar, Nothing)
    End Function

    ''' <summary>
    ''' Adds the rest of data (from its current position) as an entry. The meaning of the options
    ''' and of the string argument is unknown; they are ignored.
    ''' </summary>
    Friend Sub Write(ByVal opt As EntryOptions, ByVal entryName As String, ByVal data As Stream, _
                     ByVal modified As Date, ByVal s As String)
        Dim entry As TarEntry = TarEntry.CreateTarEntry(entryName)
        entry.Size = data.Length - data.Position
        ' tar keeps seconds since 1970 UTC.
        entry.ModTime = modified.ToUniversalTime()
        tarOutput.PutNextEntry(entry)
        data.CopyTo(tarOutput)
        tarOutput.CloseEntry()
        hasEntries = True
    End Sub

    ''' <summary>
    ''' About the size of the archive with the entries written so far: the compressed bytes in the
    ''' file and one block, without the end marker that Dispose adds.
    ''' </summary>
    Friend Function GetCurrentSize() As Long
        ' SharpZipLib passes a record (here one block) on only when the next one starts, and the
        ' compressor holds some data back, so the file lags a little behind the entries written.
        If Not hasEntries Then
            Return 0
        End If
        Return file.Length + TarBuffer.BlockSize
    End Function

    Friend Function ReadAll() As List(Of ArchiveEntry)
        Dim list As New List(Of ArchiveEntry)
        file.Position = 0
        Using tarInput As New TarInputStream(file, BlockFactor, Encoding.UTF8)
            tarInput.IsStreamOwner = False
            Dim entry As TarEntry = tarInput.GetNextEntry()
            Do While entry IsNot Nothing
                list.Add(New ArchiveEntry(entry.Name, file.Position, entry.Size))
                entry = tarInput.GetNextEntry()
            Loop
        End Using
        Return list
    End Function

    ''' <summary>
    ''' Copies the entry's data to dest, then closes dest.
    ''' </summary>
    Friend Sub ReadFileToStream(ByVal entry As ArchiveEntry, ByVal dest As Stream)
        Try
            file.Position = entry.DataOffset
            Dim buffer(81919) As Byte
            Dim remaining As Long = entry.Size
            Do While remaining > 0
                Dim count As Integer = file.Read(buffer, 0, CInt(Math.Min(buffer.Length, remaining)))
                If count = 0 Then
                    Throw New EndOfStreamException("The archive ends inside " & entry.FileName & ".")
                End If
                dest.Write(buffer, 0, count)
                remaining -= count
            Loop
        Finally
            dest.Close()
        End Try
    End Sub

    ''' <summary>
    ''' A written archive gets its end marker here; the file is closed either way.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If tarOutput IsNot Nothing Then
            ' Finishes the archive and, as owner of the stream, closes the file.
            tarOutput.Dispose()
        End If
        file.Dispose()
    End Sub
End Class
