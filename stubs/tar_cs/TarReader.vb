' Stand-in for the reader of the tar-cs library (outside code not served here), written from its
' callers in FBackupRestore; the tar format work is handed on to SharpZipLib.
Imports System.IO
Imports System.Text
Imports ICSharpCode.SharpZipLib.Tar

Namespace Global.tar_cs

    Public Interface ITarHeader
        ReadOnly Property FileName As String
    End Interface

    ''' <summary>
    ''' Reads an uncompressed tar stream entry by entry. The stream is not closed.
    ''' </summary>
    Public Class TarReader
        Private ReadOnly tarInput As TarInputStream
        Private current As ITarHeader

        Public Sub New(ByVal s As Stream)
            tarInput = New TarInputStream(s, Encoding.UTF8)
            tarInput.IsStreamOwner = False
        End Sub

        ''' <summary>
        ''' Moves to the next entry; False at the end of the archive. Whatever was not read of the
        ''' previous entry's data is skipped either way, so skipData changes nothing here.
        ''' </summary>
        Public Function MoveNext(ByVal skipData As Boolean) As Boolean
            Dim entry As TarEntry = tarInput.GetNextEntry()
            If entry Is Nothing Then
                current = Nothing
                Return False
            End If
            current = New Header(entry.Name)
            Return True
        End Function

        Public ReadOnly Property FileInfo As ITarHeader
            Get
                Return current
            End Get
        End Property

        ''' <summary>
        ''' Copies the current entry's data to dest. dest is not closed.
        ''' </summary>
        Public Function Read(ByVal dest As Stream) As ITarHeader
            tarInput.CopyEntryContents(dest)
            Return current
        End Function

        Private NotInheritable Class Header
            Implements ITarHeader

            Private ReadOnly name As String

            Friend Sub New(ByVal name As String)
                Me.name = name
            End Sub

            Public ReadOnly Property FileName As String Implements ITarHeader.FileName
                Get
                    Return name
                End Get
            End Property
        End Class
    End Class
End Namespace
