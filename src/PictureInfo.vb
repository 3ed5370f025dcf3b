''' <summary>
''' One stored file in the photo strip: its storage handle ("page/name.ext"), its caption, and the
''' thumbnail and full image once they have been made or loaded.
''' </summary>
Friend NotInheritable Class PictureInfo
    Private fileName As String
    Private name As String
    ''' <summary>
    ''' Both images stay Nothing until something sets them. The getters only return what was last
    ''' set and never load or make an image themselves.
    ''' </summary>
    Private thumbnail As Image
    Private fullImage As Image

    Friend Function GetFileName() As String
        Return fileName
    End Function

    Friend Sub SetFileName(ByVal value As String)
        fileName = value
    End Sub

    Friend Function GetName() As String
        Return name
    End Function

    Friend Sub SetName(ByVal value As String)
        name = value
    End Sub

    Friend Function GetThumbnail() As Image
        Return thumbnail
    End Function

    Friend Sub SetThumbnail(ByVal value As Image)
        thumbnail = value
    End Sub

    Friend Function GetImage() As Image
        Return fullImage
    End Function

    Friend Sub SetImage(ByVal value As Image)
        fullImage = value
    End Sub
End Class

''' <summary>
''' Carries one PictureInfo to the handlers of the delegates below. The picture is fixed when the
''' arguments are built.
''' </summary>
Friend NotInheritable Class PictureEventArgs
    Inherits EventArgs

    Friend Sub New(ByVal picture As PictureInfo)
        Me.Picture = picture
    End Sub

    Friend ReadOnly Property Picture As PictureInfo
End Class

Friend Delegate Sub PictureEventHandler(ByVal sender As Object, ByVal e As PictureEventArgs)
''' <summary>
''' This handler differs from the other handlers here: it receives a ResourceNameHolder, not
''' PictureEventArgs.
''' </summary>
Friend Delegate Sub FilesDroppedHandler(ByVal sender As Object, ByVal e As ResourceNameHolder)
Friend Delegate Sub ActionHandler()
''' <summary>
''' PictureEventHandler, ItemEventHandler and DeleteRequestHandler have the same signature but are
''' distinct delegate types.
''' </summary>
Friend Delegate Sub ItemEventHandler(ByVal sender As Object, ByVal e As PictureEventArgs)
Friend Delegate Sub DeleteRequestHandler(ByVal sender As Object, ByVal e As PictureEventArgs)
