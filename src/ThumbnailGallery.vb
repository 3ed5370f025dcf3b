' Shows PictureInfo items as captioned thumbnails and reports user actions on them through events.
' picturesList holds the data, and pictureMap links each displayed PictureBox back to its
' PictureInfo. RebuildThumbnails and AddPicture create the boxes, and each thumbnail is cached on
' its PictureInfo. Clicks and the shared context menu move the Fixed3D border to the chosen box
' and record it in selectedPictureBox before raising an event. Viewing, printing, deleting and
' handling dropped files are left to the event handlers.
Imports System.IO

Friend NotInheritable Class ThumbnailGallery

    Friend Event PictureSelected As PictureEventHandler
    Friend Event PictureDoubleClicked As PictureEventHandler
    Friend Event FilesDropped As FilesDroppedHandler
    Friend Event RenameDone As ActionHandler
    Friend Event PrintRequested As ItemEventHandler
    Friend Event DeleteRequested As DeleteRequestHandler

    ''' <summary>
    ''' Editing this collection directly does not change the display until RebuildThumbnails runs.
    ''' </summary>
    Private picturesList As System.Collections.ObjectModel.Collection(Of PictureInfo) = New System.Collections.ObjectModel.Collection(Of PictureInfo)()
    Private pictureMap As Dictionary(Of PictureBox, PictureInfo) = New Dictionary(Of PictureBox, PictureInfo)()
    ''' <summary>
    ''' These are compared with Path.GetExtension output after it is upper-cased, and that output
    ''' includes the leading dot.
    ''' </summary>
    Friend ImageExtensions As String() = {ResourceStrings.aap(618670844), ResourceStrings.aap(618670827), ResourceStrings.aap(618670822), ResourceStrings.aap(618670802), ResourceStrings.aap(618670793), ResourceStrings.aap(618670788), ResourceStrings.aap(618670771)}
    Private thumbnailCount As Integer = 0
    ''' <summary>
    ''' Nothing means no selection. ClearThumbnails resets it, so any rebuild drops the selection.
    ''' </summary>
    Private selectedPictureBox As PictureBox

    Public Sub New()
        Images = New List(Of Image)()
        InitializeComponent()
    End Sub

    Friend Property Images() As List(Of Image)

    Friend Property Pictures() As System.Collections.ObjectModel.Collection(Of PictureInfo)
        Get
            Return picturesList
        End Get
        Set(ByVal value As System.Collections.ObjectModel.Collection(Of PictureInfo))
            ' Assigning a collection replaces the reference and redraws every thumbnail from it.
            picturesList = value
            RebuildThumbnails()
        End Set
    End Property

    Friend Function GetSelectedPictureInfo() As PictureInfo
        Dim result As PictureInfo
        If selectedPictureBox Is Nothing Then
            result = Nothing
        Else
            ' The selected box is looked up in pictureMap. This throws if the box is not a key
            ' there.
            result = pictureMap(selectedPictureBox)
        End If
        Return result
    End Function

    Private Function GetSelectedPictureBox() As PictureBox
        Return selectedPictureBox
    End Function

    Private Sub SelectPictureBox(ByVal pb As PictureBox)
        selectedPictureBox = pb
        ' The selection is stored before this check, but the event is raised only for boxes in the
        ' map.
        If pictureMap.ContainsKey(pb) Then
            RaiseEvent PictureSelected(Me, New PictureEventArgs(pictureMap(pb)))
        End If
    End Sub

    Friend Sub AddPicture(ByVal picture As PictureInfo)
        picturesList.Add(picture)
        ' Only the new thumbnail is added. The existing ones are not rebuilt.
        AddThumbnail(picture)
    End Sub

    Private Sub ClearThumbnails()
        thumbnailCount = 0
        pictureMap.Clear()
        thumbnailCount = 0
        selectedPictureBox = Nothing
        ' Disposing a control removes it from its parent's Controls, so the loop runs backwards to
        ' keep the indices valid. Disposing a container also disposes its box and caption.
        For i As Integer = ThumbnailPanel.Controls.Count - 1 To 0 Step -1
            ThumbnailPanel.Controls(i).Dispose()
        Next
        ThumbnailPanel.Controls.Clear()
    End Sub

    Friend Sub ClearPictures()
        ClearThumbnails()
        picturesList.Clear()
    End Sub

    Friend Sub RebuildThumbnails()
        ClearThumbnails()
        For Each picture As PictureInfo In picturesList
            AddThumbnail(picture)
        Next
    End Sub

    Private Sub AddThumbnail(ByVal picture As PictureInfo)
        ' 35 pixels are kept for the caption and margins. For example, a control 135 high gives
        ' thumbHeight 100.
        Dim thumbHeight As Integer = Me.Height - 35
        Dim ratio As Single
        Dim thumbWidth As Integer
        Dim pb As New PictureBox()
        Dim container As Panel
        Dim caption As Label

        ' A thumbnail is made only once per PictureInfo, and later rebuilds reuse it.
        If picture.GetThumbnail() Is Nothing Then
            If Array.IndexOf(ImageExtensions, Path.GetExtension(picture.GetFileName()).ToUpperInvariant()) > -1 Then
                ' For example, an 800×400 image gives ratio 2 and thumbWidth 200.
                ratio = Convert.ToSingle(picture.GetImage().Width) / Convert.ToSingle(picture.GetImage().Height)
                thumbWidth = Convert.ToInt32(Convert.ToSingle(thumbHeight) * ratio)
                If picture.GetImage().Height > picture.GetImage().Width Then
                    ' For a portrait image, the width is scaled to the height. A 400×800 image
                    ' with thumbHeight 100 gets 100/800*400 = 50 by 100.
                    picture.SetThumbnail(picture.GetImage().GetThumbnailImage(Convert.ToInt32(CSng(thumbHeight) / CSng(picture.GetImage().Height) * picture.GetImage().Width), thumbHeight, Nothing, IntPtr.Zero))
                Else
                    ' For a landscape image, the height expression works out to thumbHeight. An
                    ' 800×400 image gets 200 by 100/400*400 = 100.
                    picture.SetThumbnail(picture.GetImage().GetThumbnailImage(thumbWidth, Convert.ToInt32(CSng(thumbHeight) / CSng(picture.GetImage().Height) * picture.GetImage().Height), Nothing, IntPtr.Zero))
                End If
            Else
                Try
                    ' Files with other extensions take their thumbnail from ImageConverter.GetFileIcon
                    ' instead of decoding the image.
                    picture.SetThumbnail(ImageConverter.GetFileIcon(picture.GetFileName(), ImageConverter.ConvertOption.Large, String.Empty).ToBitmap())
                Catch ex As Exception
                    ' If the icon cannot be obtained, no thumbnail is shown, but the picture stays
                    ' in picturesList.
                    pb.Dispose()
                    Exit Sub
                End Try
            End If
        End If

        ' The width is recomputed from the thumbnail itself, so cached thumbnails and those from
        ' GetFileIcon also get thumbHeight.
        ratio = Convert.ToSingle(picture.GetThumbnail().Width) / Convert.ToSingle(picture.GetThumbnail().Height)
        ' For example, a 32×32 icon with thumbHeight 100 gives a box 100 by 100.
        thumbWidth = Convert.ToInt32(Convert.ToSingle(thumbHeight) * ratio)
        pb.Size = New System.Drawing.Size(thumbWidth, thumbHeight)
        pb.Location = New System.Drawing.Point(5, 5)
        pb.SizeMode = PictureBoxSizeMode.StretchImage
        pb.Image = picture.GetThumbnail()
        ImageToolTip.SetToolTip(pb, picture.GetName())
        ' The box sits at (5,5) and the caption sits thumbHeight+8 down. The container is
        ' thumbHeight + 15 + 10 high, so thumbHeight 100 gives 125.
        container = New Panel()
        AddHandler pb.MouseClick, AddressOf PictureBox_MouseClick
        AddHandler pb.MouseDoubleClick, AddressOf PictureBox_MouseDoubleClick
        pb.ContextMenuStrip = ImageContextMenu
        ' The click and menu handlers find the PictureInfo through this entry, so it must be added
        ' for every box shown.
        pictureMap.Add(pb, picture)
        caption = New Label()
        caption.Text = picture.GetName()
        caption.Size = New System.Drawing.Size(thumbWidth, 15)
        caption.Location = New System.Drawing.Point(5, thumbHeight + 8)
        container.Size = pb.Size
        container.Height += caption.Height + 10
        container.Controls.Add(pb)
        container.Controls.Add(caption)
        ThumbnailPanel.Controls.Add(container)
    End Sub

    Private Sub PictureBox_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim pb As PictureBox = CType(sender, PictureBox)
        If GetSelectedPictureBox() IsNot Nothing Then
            ' Clicking the box that is already selected does nothing, so PictureSelected is not
            ' raised again.
            If GetSelectedPictureBox() Is pb Then
                Exit Sub
            End If
            GetSelectedPictureBox().BorderStyle = System.Windows.Forms.BorderStyle.None
        End If
        pb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        SelectPictureBox(pb)
    End Sub

    Private Sub PictureBox_MouseDoubleClick(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' A double-click neither changes the selection nor moves the border.
        RaiseEvent PictureDoubleClicked(Me, New PictureEventArgs(pictureMap(CType(sender, PictureBox))))
    End Sub

    Private Sub ThumbnailPanel_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles ThumbnailPanel.DragEnter
        ' Every drag is offered Copy. Only file drops are acted on in DragDrop.
        e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub ThumbnailPanel_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles ThumbnailPanel.DragDrop
        ' All dropped paths are passed on together in one event, with no filtering by extension.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim files As New List(Of String)()
            Dim dropped As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())
            For Each fileName As String In dropped
                files.Add(fileName)
            Next
            If files.Count > 0 Then
                RaiseEvent FilesDropped(Me, New ResourceNameHolder(files.ToArray()))
            End If
        End If
    End Sub

    Private Sub ViewPhotoMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ViewPhotoMenuItem.Click
        ' The menu item's owning strip gives the right-clicked box through SourceControl. Unlike a
        ' left click, this path raises PictureSelected again even when that box is already
        ' selected.
        Dim pb As PictureBox = CType(CType(CType(sender, ToolStripMenuItem).Owner, ContextMenuStrip).SourceControl, PictureBox)
        If GetSelectedPictureBox() IsNot Nothing Then
            GetSelectedPictureBox().BorderStyle = System.Windows.Forms.BorderStyle.None
        End If
        pb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        SelectPictureBox(pb)
        ' View reuses PictureDoubleClicked, so handlers treat it the same as a double-click.
        RaiseEvent PictureDoubleClicked(Me, New PictureEventArgs(pictureMap(pb)))
    End Sub

    Private Sub RenameImageMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RenameImageMenuItem.Click
        Dim pb As PictureBox = CType(CType(CType(sender, ToolStripMenuItem).Owner, ContextMenuStrip).SourceControl, PictureBox)
        If GetSelectedPictureBox() IsNot Nothing Then
            GetSelectedPictureBox().BorderStyle = System.Windows.Forms.BorderStyle.None
        End If
        pb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        SelectPictureBox(pb)
        Using renameBox As New FRenameBox()
            renameBox.FileName = pictureMap(pb).GetFileName()
            ' RenameDone carries no arguments and is raised only when the dialog returns OK. The
            ' gallery itself does not redraw afterwards.
            If renameBox.ShowDialog() = DialogResult.OK Then
                RaiseEvent RenameDone()
            End If
        End Using
    End Sub

    Private Sub PrintImageMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintImageMenuItem.Click
        Dim pb As PictureBox = CType(CType(CType(sender, ToolStripMenuItem).Owner, ContextMenuStrip).SourceControl, PictureBox)
        If GetSelectedPictureBox() IsNot Nothing Then
            GetSelectedPictureBox().BorderStyle = System.Windows.Forms.BorderStyle.None
        End If
        pb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        SelectPictureBox(pb)
        RaiseEvent PrintRequested(Me, New PictureEventArgs(pictureMap(pb)))
    End Sub

    Private Sub DeleteImageMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteImageMenuItem.Click
        Dim pb As PictureBox = CType(CType(CType(sender, ToolStripMenuItem).Owner, ContextMenuStrip).SourceControl, PictureBox)
        If GetSelectedPictureBox() IsNot Nothing Then
            GetSelectedPictureBox().BorderStyle = System.Windows.Forms.BorderStyle.None
        End If
        pb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        SelectPictureBox(pb)
        ' The thumbnail is not removed here. The handler must change Pictures or call
        ' ClearPictures or RebuildThumbnails for the display to change.
        RaiseEvent DeleteRequested(Me, New PictureEventArgs(pictureMap(pb)))
    End Sub

End Class
