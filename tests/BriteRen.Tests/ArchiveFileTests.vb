Imports System.Collections.Generic
Imports System.IO
Imports System.Linq
Imports tar_cs
Imports Xunit

''' <summary>
''' The backup round trip: RunBackup writes with ArchiveFile, RestoreSettings reads the raw file
''' with TarReader, RestoreLicense reads it with ArchiveFile.
''' </summary>
Public Class ArchiveFileTests
    Implements IDisposable

    Private ReadOnly archivePath As String = Path.GetTempFileName()

    ' Names as the store lists them: nested with either separator, settings entries, an empty
    ' file, and a name past the 100 bytes of a plain tar header.
    Private Shared ReadOnly Names() As String = { _
        "12/photo.jpg", "12\thumb.jpg", "Data~!~", "EKey~!~", "empty", _
        "7/" & New String("x"c, 120) & ".jpg"}

    Private Shared Function Content(ByVal index As Integer) As Byte()
        If Names(index) = "empty" Then
            Return New Byte() {}
        End If
        Dim data(1000 * index + 37) As Byte
        Dim random As New Random(index)
        random.NextBytes(data)
        Return data
    End Function

    Private Sub WriteArchive()
        Using writer As ArchiveFile = ArchiveFile.Create(archivePath, "00000000")
            For i As Integer = 0 To Names.Length - 1
                writer.Write(ArchiveFile.EntryOptions.None, Names(i), New MemoryStream(Content(i)), Now, String.Empty)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TarReaderReadsWhatArchiveFileWrote()
        WriteArchive()

        Dim listed As New List(Of String)
        Using input As FileStream = File.OpenRead(archivePath)
            Dim reader As New TarReader(input)
            Do While reader.MoveNext(True)
                listed.Add(reader.FileInfo.FileName)
            Loop
        End Using
        Assert.Equal(Names, listed)

        Using input As FileStream = File.OpenRead(archivePath)
            Dim reader As New TarReader(input)
            For i As Integer = 0 To Names.Length - 1
                Assert.True(reader.MoveNext(False))
                Assert.Equal(Names(i), reader.FileInfo.FileName)
                ' RestoreSettings reads skipped entries into Stream.Null.
                If i = 1 Then
                    reader.Read(Stream.Null)
                Else
                    Dim dest As New MemoryStream()
                    reader.Read(dest)
                    Assert.Equal(Content(i), dest.ToArray())
                End If
            Next
            Assert.False(reader.MoveNext(False))
        End Using
    End Sub

    <Fact>
    Public Sub ArchiveFileReadsWhatItWrote()
        WriteArchive()

        Using reader As ArchiveFile = ArchiveFile.Open(archivePath, FileAccess.Read)
            Dim items As List(Of ArchiveFile.ArchiveEntry) = reader.ReadAll()
            Assert.Equal(Names, items.Select(Function(item) item.FileName))
            ' Backwards, to show entries are found by position rather than read in order.
            For i As Integer = items.Count - 1 To 0 Step -1
                Dim dest As New MemoryStream()
                reader.ReadFileToStream(items(i), dest)
                Assert.Equal(Content(i), dest.ToArray())
            Next
        End Using
    End Sub

    <Fact>
    Public Sub GetCurrentSizeCountsWhatIsWrittenSoFar()
        ' Each entry is a 512-byte header plus its data padded to 512-byte blocks; closing adds
        ' the 1024-byte end marker. RunBackup adds a file's length to this to decide on a split.
        Dim sizes As New List(Of Long)
        Using writer As ArchiveFile = ArchiveFile.Create(archivePath, "00000000")
            sizes.Add(writer.GetCurrentSize())
            writer.Write(ArchiveFile.EntryOptions.None, "a", New MemoryStream(New Byte(999) {}), Now, String.Empty)
            sizes.Add(writer.GetCurrentSize())
            writer.Write(ArchiveFile.EntryOptions.None, "b", New MemoryStream(New Byte(0) {}), Now, String.Empty)
            sizes.Add(writer.GetCurrentSize())
        End Using
        Assert.Equal(New Long() {0, 512 + 1024, 512 + 1024 + 512 + 512}, sizes)
        Assert.Equal(sizes(2) + 1024, New FileInfo(archivePath).Length)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(archivePath)
    End Sub
End Class
