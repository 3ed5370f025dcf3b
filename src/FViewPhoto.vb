Imports System.Drawing.Printing
Imports System.IO

''' <summary>
''' Shows one photo, prints it, and rotates it. A rotated photo is saved back, encrypted, under its
''' storage handle and its thumbnail cache is dropped; _hasChanges then tells the strip to reload.
''' </summary>
Public Class FViewPhoto

    Friend _hasChanges As Boolean = False
    Private photoFileName As String
    Private photo As Image

    Friend Sub SetPhotoFileName(ByVal value As String)
        photoFileName = value
    End Sub

    Friend Sub SetPhotoImage(ByVal value As Image)
        photo = value
    End Sub

    ''' <summary>Puts the photo in the window; print and preview work from here without showing it.</summary>
    Friend Sub ShowPhoto()
        PhotoBox.Image = photo
        Me.Text = If(String.IsNullOrEmpty(photoFileName), My.Application.Info.ProductName, Path.GetFileName(photoFileName))
        RotateButton.Enabled = Not String.IsNullOrEmpty(photoFileName)
    End Sub

    Private Sub FViewPhoto_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ShowPhoto()
    End Sub

    Private Sub RotateButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RotateButton.Click
        Dim format As Imaging.ImageFormat = photo.RawFormat
        photo.RotateFlip(RotateFlipType.Rotate90FlipNone)
        Using ms As New MemoryStream
            photo.Save(ms, If(format.Equals(Imaging.ImageFormat.MemoryBmp), Imaging.ImageFormat.Png, format))
            Globals.Storage.WriteStream(photoFileName, Globals.Session.EncryptStream(ms))
        End Using
        Globals.Storage.DeletePath(photoFileName & ".thumb")
        _hasChanges = True
        PhotoBox.Image = photo
        PhotoBox.Invalidate()
    End Sub

    Friend Sub OnPrintPreviewClick(ByVal sender As Object, ByVal e As EventArgs) Handles PreviewButton.Click
        Using preview As New PrintPreviewDialog()
            preview.Document = PhotoDocument
            preview.ShowDialog(Me)
        End Using
    End Sub

    Friend Sub OnPrintClick(ByVal sender As Object, ByVal e As EventArgs) Handles PrintButton.Click
        Using dialog As New PrintDialog()
            dialog.Document = PhotoDocument
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            PhotoDocument.Print()
        End Using
    End Sub

    ''' <summary>Draws the photo as large as the margins allow, keeping its shape.</summary>
    Private Sub PhotoDocument_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PhotoDocument.PrintPage
        Dim bounds As Rectangle = e.MarginBounds
        Dim scale As Double = Math.Min(bounds.Width / photo.Width, bounds.Height / photo.Height)
        e.Graphics.DrawImage(photo, bounds.X, bounds.Y, CInt(photo.Width * scale), CInt(photo.Height * scale))
        e.HasMorePages = False
    End Sub
End Class
