' Manages a browser window for the files stored under one numbered page folder of Globals.Storage,
' shown as thumbnails in Filmstrip1. LoadPictures rebuilds the strip from storage; import, delete,
' rename and viewer edits all write to storage and then call LoadPictures again, so storage rather
' than the strip holds the real state. Stored content is read through
' Globals.Session.DecryptStream first, with a plain read as the fallback when that throws. Photos
' are opened, previewed or printed through FViewPhoto, while other files are copied to a temporary
' file and handed to the shell. Printing every photo runs as a PrintDocument job that steps
' through the strip using PrintIndex.
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.IO
Imports PSTaskDialog

Public NotInheritable Class PhotoBrowser

  Public Sub New()
    MyBase.New()

    'This call is required by the Windows Form Designer.
    InitializeComponent()
  End Sub

  ''' <summary>
  ''' Backing field for PageIndex; its invariant-culture string names the storage folder that
  ''' LoadPictures lists.
  ''' </summary>
  Private _pageIndex As Integer
  ''' <summary>
  ''' Declared WithEvents so that printDocument1_PrintPage handles its PrintPage event.
  ''' </summary>
  Private WithEvents printDocument1 As New PrintDocument
  Private ReadOnly printDialog1 As New PrintDialog
  ''' <summary>
  ''' Position in Filmstrip1.Pictures of the photo the next PrintPage call draws; it is reset to 0
  ''' before each print-all job.
  ''' </summary>
  Private PrintIndex As Integer

  ''' <summary>
  ''' Setting the value does not reload the strip; LoadPictures must run afterwards for the new
  ''' folder to be shown.
  ''' </summary>
  Friend Property PageIndex() As Integer
    Get
      Return _pageIndex
    End Get
    Set(ByVal value As Integer)
      _pageIndex = value
    End Set
  End Property

#Region " Window Events "

  Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton3.Click
    ' Clearing FileName stops a name from an earlier dialog being offered again; each chosen path
    ' goes to ImportFiles.
    OpenFileDialog1.Multiselect = True
    OpenFileDialog1.FileName = String.Empty
    If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
      ImportFiles(OpenFileDialog1.FileNames)
    End If
  End Sub

  Private Sub Filmstrip1_PictureDoubleClicked(ByVal sender As Object, ByVal e As PictureEventArgs) Handles Filmstrip1.PictureDoubleClicked
    ' The strip's double-click, print and delete requests reuse the toolbar handlers, which ignore
    ' their arguments, so passing Nothing is enough.
    ToolStripButton1_Click(Nothing, Nothing)
  End Sub

  Private Sub Filmstrip1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Filmstrip1.Load
    ' The storage area is opened before the first LoadPictures, which reads from it; this is
    ' skipped only when the form is in design mode and has a parent.
    If Not (Me.DesignMode And Me.Parent IsNot Nothing) Then
      Globals.Storage.Open("Photos")
      LoadPictures()
    End If
  End Sub

  Private Sub Filmstrip1_FilesDropped(ByVal sender As Object, ByVal e As ResourceNameHolder) Handles Filmstrip1.FilesDropped
    BriteRenApp.LogMessage(New String() {"Files dropped:"})
    BriteRenApp.LogMessage(e.ResourceNames)
    ImportFiles(e.ResourceNames)
  End Sub

  Private Sub Filmstrip1_RenameDone() Handles Filmstrip1.RenameDone
    LoadPictures()
  End Sub

  Private Sub Filmstrip1_PrintRequested(ByVal sender As Object, ByVal e As PictureEventArgs) Handles Filmstrip1.PrintRequested
    PrintToolStripMenuItem_Click(Nothing, Nothing)
  End Sub

  Private Sub Filmstrip1_DeleteRequested(ByVal sender As Object, ByVal e As PictureEventArgs) Handles Filmstrip1.DeleteRequested
    ToolStripButton4_Click(Nothing, Nothing)
  End Sub

  Private Sub PrintAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintAllToolStripMenuItem.Click
    ' Checking for a photo first means PrintPage always starts with at least one printable entry
    ' at or after index 0.
    If NextPhotoIndex(0) = -1 Then
      cTaskDialog.MessageBox(Me, My.Application.Info.ProductName, "Nothing to print", "There are no photos to print.", eTaskDialogButtons.OK, eSysIcons.Warning)
      Return
    End If
    With printDialog1
      .UseEXDialog = True
      If .ShowDialog() <> DialogResult.OK Then
        Return
      End If
      ' The chosen printer settings are copied to the document before Print, which then raises
      ' PrintPage once per page.
      printDocument1.PrinterSettings = .PrinterSettings
      .Document = printDocument1
    End With
    PrintIndex = 0
    printDocument1.Print()
  End Sub

  Private Sub Filmstrip1_PictureSelected(ByVal sender As Object, ByVal e As PictureEventArgs) Handles Filmstrip1.PictureSelected
    ' LoadPictures calls this with Nothing after clearing the strip, so the open, preview, print
    ' and delete commands are disabled until a picture is selected.
    If Filmstrip1.GetSelectedPictureInfo() Is Nothing Then
      ToolStripButton1.Enabled = False
      PreviewToolStripMenuItem.Enabled = False
      PrintToolStripMenuItem.Enabled = False
      ToolStripButton4.Enabled = False
      Return
    End If
    ToolStripButton1.Enabled = True
    PreviewToolStripMenuItem.Enabled = True
    PrintToolStripMenuItem.Enabled = True
    ToolStripButton3.Enabled = True
    ToolStripButton4.Enabled = True
  End Sub

  Private Sub LoadPictures()
    If Not Me.DesignMode Then
      ' Pumping messages first lets the window repaint before the strip is cleared and storage is
      ' read.
      Application.DoEvents()
      Filmstrip1.ClearPictures()
      Filmstrip1_PictureSelected(Nothing, Nothing)
      Dim folders As New List(Of String)(Globals.Storage.ListDirectories(String.Empty))
      ' A page that has never had an import has no folder, and the strip then stays empty.
      If folders.Contains(_pageIndex.ToString(CultureInfo.InvariantCulture)) Then
        For Each fileName As String In Globals.Storage.ListFiles(_pageIndex.ToString(CultureInfo.InvariantCulture))
          ' Extensions are compared in upper case with their dot, so ImageExtensions must hold
          ' entries such as ".PNG" in that form.
          If Array.IndexOf(Filmstrip1.ImageExtensions, Path.GetExtension(fileName).ToUpperInvariant()) > -1 Then
            Try
              Dim picture As New PictureInfo
              picture.SetFileName(String.Format(CultureInfo.InvariantCulture, "{0}/{1}", _pageIndex.ToString(CultureInfo.InvariantCulture), fileName))
              picture.SetName(Path.GetFileNameWithoutExtension(fileName))
              ' A stored thumbnail is named after its image plus ".thumb", so for "3/cat.png" it
              ' is "3/cat.png.thumb"; when one exists the full image is left unloaded until it is
              ' needed.
              If Globals.Storage.ListFiles(_pageIndex.ToString(CultureInfo.InvariantCulture)).IndexOf(fileName & ".thumb") > -1 Then
                Try
                  ' If decrypting or decoding throws, the same path is read again as plain bytes,
                  ' which lets unencrypted files load too.
                  picture.SetThumbnail(Image.FromStream(Globals.Session.DecryptStream(Globals.Storage.ReadStream(picture.GetFileName() & ".thumb"))))
                Catch ex As Exception
                  picture.SetThumbnail(Image.FromStream(Globals.Storage.ReadStream(picture.GetFileName() & ".thumb")))
                End Try
                Filmstrip1.AddPicture(picture)
              Else
                Try
                  picture.SetImage(Image.FromStream(Globals.Session.DecryptStream(Globals.Storage.ReadStream(picture.GetFileName()))))
                Catch ex As Exception
                  picture.SetImage(Image.FromStream(Globals.Storage.ReadStream(picture.GetFileName())))
                End Try
                Filmstrip1.AddPicture(picture)
                ' With no cached thumbnail, the full image is decoded, and the thumbnail the
                ' PictureInfo then supplies is saved encrypted in the image's own format, so later
                ' loads take the cheaper branch above.
                Using ms As New MemoryStream
                  picture.GetThumbnail().Save(ms, picture.GetImage().RawFormat)
                  Globals.Storage.WriteStream(picture.GetFileName() & ".thumb", Globals.Session.EncryptStream(ms))
                End Using
              End If
            Catch ex As Exception
              ' A file that cannot be read is logged and left out, and the loop carries on with
              ' the next file.
              BriteRenApp.LogMessage(New String() {Me.Name, "Photo load failed", fileName, ex.Message})
            End Try
          ElseIf Path.GetExtension(fileName).ToUpperInvariant() <> ".THUMB" Then
            Try
              Dim otherFile As New PictureInfo
              otherFile.SetFileName(String.Format(CultureInfo.InvariantCulture, "{0}/{1}", _pageIndex.ToString(CultureInfo.InvariantCulture), fileName))
              otherFile.SetName(Path.GetFileNameWithoutExtension(fileName))
              ' The icon is looked up by file name alone, and any failure quietly leaves the file
              ' out of the strip.
              otherFile.SetThumbnail(ImageConverter.GetFileIcon(fileName, ImageConverter.ConvertOption.None, String.Empty).ToBitmap())
              Filmstrip1.AddPicture(otherFile)
            Catch ex As Exception
            End Try
          End If
        Next
      End If
    End If
  End Sub

  Private Sub ImportFiles(ByVal files As String())
    BriteRenApp.LogMessage(New String() {"Importing files:", String.Join(", ", files)})
    Me.Cursor = Cursors.WaitCursor
    Application.DoEvents()
    For Each fileName As String In files
      ' Each file goes into the folder of the current page, as "pageIndex/name"; a file with a
      ' name already used there is written to the same path.
      Globals.Storage.CreateDirectory(_pageIndex.ToString(CultureInfo.CurrentCulture))
      If Array.IndexOf(Filmstrip1.ImageExtensions, Path.GetExtension(fileName).ToUpperInvariant()) > -1 Then
        Try
          ' Photos are decoded and saved again in their original format before encryption, so a
          ' file that cannot be decoded as an image is reported and skipped.
          Using photo As Image = Image.FromFile(fileName)
            Using ms As New MemoryStream
              photo.Save(ms, photo.RawFormat)
              Globals.Storage.WriteStream(String.Format(CultureInfo.CurrentCulture, "{0}/{1}", _pageIndex, New FileInfo(fileName).Name), Globals.Session.EncryptStream(ms))
            End Using
          End Using
        Catch ex As Exception
          BriteRenApp.LogMessage(New String() {Me.Name, "Photo import failed", ex.Message})
          cTaskDialog.MessageBox(Me, My.Application.Info.ProductName, "Import failed", "The photo could not be imported: " & ex.Message, eTaskDialogButtons.OK, eSysIcons.Warning)
        End Try
      Else
        Try
          ' Files that are not photos are encrypted straight from their bytes.
          Using fs As New FileStream(fileName, FileMode.Open, FileAccess.Read)
            Globals.Storage.WriteStream(String.Format(CultureInfo.CurrentCulture, "{0}/{1}", _pageIndex, New FileInfo(fileName).Name), Globals.Session.EncryptStream(fs))
          End Using
        Catch ex As Exception
          BriteRenApp.LogMessage(New String() {Me.Name, "File import failed", ex.Message})
          cTaskDialog.MessageBox(Me, My.Application.Info.ProductName, "Error", "The file could not be imported: " & ex.Message, eTaskDialogButtons.OK, eSysIcons.Warning)
        End Try
      End If
    Next
    ' The strip is rebuilt once after all files, and failed files do not stop the rest of the
    ' batch.
    LoadPictures()
    Me.Cursor = Cursors.Default
  End Sub

  Private Shared Sub DeletePictureFiles(ByVal fileName As String)
    ' The cached thumbnail is removed along with the file so a later file with the same name does
    ' not pick up a stale preview.
    Globals.Storage.DeletePath(fileName)
    Globals.Storage.DeletePath(fileName & ".thumb")
  End Sub

  Private Sub ToolStripButton4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton4.Click
    ' ShowCommandBox returns the index of the chosen button, so 0 means "Delete"; the
    ' short-circuit AndAlso keeps the dialog from showing when nothing is selected.
    If Filmstrip1.GetSelectedPictureInfo() IsNot Nothing AndAlso cTaskDialog.ShowCommandBox(Me, My.Application.Info.ProductName, "Do you want to delete '" & Filmstrip1.GetSelectedPictureInfo().GetName() & "'?", "This cannot be undone.", "Delete|Keep", False, 1) = 0 Then
      DeletePictureFiles(Filmstrip1.GetSelectedPictureInfo().GetFileName())
      LoadPictures()
    End If
  End Sub

  Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton1.Click
    If Filmstrip1.GetSelectedPictureInfo() IsNot Nothing Then
      If Array.IndexOf(Filmstrip1.ImageExtensions, Path.GetExtension(Filmstrip1.GetSelectedPictureInfo().GetFileName()).ToUpperInvariant()) <> -1 Then
        Using viewer As New FViewPhoto
          ' The image is decoded on demand, because LoadPictures leaves it unloaded whenever a
          ' cached thumbnail was used.
          If Filmstrip1.GetSelectedPictureInfo().GetImage() Is Nothing Then
            Try
              Filmstrip1.GetSelectedPictureInfo().SetImage(Image.FromStream(Globals.Session.DecryptStream(Globals.Storage.ReadStream(Filmstrip1.GetSelectedPictureInfo().GetFileName()))))
            Catch ex As Exception
              Filmstrip1.GetSelectedPictureInfo().SetImage(Image.FromStream(Globals.Storage.ReadStream(Filmstrip1.GetSelectedPictureInfo().GetFileName())))
            End Try
          End If
          viewer.SetPhotoFileName(Filmstrip1.GetSelectedPictureInfo().GetFileName())
          viewer.SetPhotoImage(Filmstrip1.GetSelectedPictureInfo().GetImage())
          viewer.ShowDialog()
          ' The strip is reloaded only when the viewer reports it changed something.
          If viewer._hasChanges Then
            LoadPictures()
          End If
        End Using
      Else
        Me.Cursor = Cursors.WaitCursor
        ' Non-photo files are decrypted into a temp file with the same name so the shell can
        ' choose the program from the extension.
        Dim tempFile As String = Path.Combine(Path.GetTempPath(), Path.GetFileName(Filmstrip1.GetSelectedPictureInfo().GetFileName()))
        Dim lastWrite As DateTime
        Using fs As New FileStream(tempFile, FileMode.Create)
          BriteRenApp.CopyStream(Globals.Session.DecryptStream(Globals.Storage.ReadStream(Filmstrip1.GetSelectedPictureInfo().GetFileName())), fs)
        End Using
        ' The write time is taken after the copy so that any later change comes only from the
        ' external program.
        lastWrite = My.Computer.FileSystem.GetFileInfo(tempFile).LastWriteTime
        Try
          Using proc As New Process
            proc.StartInfo.UseShellExecute = True
            proc.StartInfo.FileName = tempFile
            proc.Start()
            ' Waiting for the program to exit lets the write time show whether the user saved an
            ' edit; a changed file is imported again into the current page, replacing the stored
            ' copy.
            proc.WaitForExit()
            If DateTime.Compare(My.Computer.FileSystem.GetFileInfo(tempFile).LastWriteTime, lastWrite) <> 0 Then
              ImportFiles(New String() {tempFile})
            End If
          End Using
        Catch ex As Exception
          cTaskDialog.MessageBox(Me, My.Application.Info.ProductName, "Error", "The file could not be opened.", eTaskDialogButtons.OK, eSysIcons.Warning)
        End Try
        Try
          ' The temporary copy is removed whether or not opening it worked.
          My.Computer.FileSystem.DeleteFile(tempFile)
        Catch ex As Exception
          cTaskDialog.MessageBox(Me, My.Application.Info.ProductName, "Cleanup failed", "The temporary file could not be deleted: " & tempFile, eTaskDialogButtons.OK, eSysIcons.Warning)
        End Try
        Me.Cursor = Cursors.Default
      End If
    End If
  End Sub

  Private Sub PreviewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PreviewToolStripMenuItem.Click
    If Filmstrip1.GetSelectedPictureInfo() IsNot Nothing Then
      ' Only photos can be previewed; other files get a message and nothing opens.
      If Array.IndexOf(Filmstrip1.ImageExtensions, Path.GetExtension(Filmstrip1.GetSelectedPictureInfo().GetFileName()).ToUpperInvariant()) = -1 Then
        cTaskDialog.MessageBox(Me, My.Application.Info.ProductName, "Preview not available", "Only photos can be previewed.", eTaskDialogButtons.OK, eSysIcons.Warning)
        Return
      End If
      Using viewer As New FViewPhoto
        If Filmstrip1.GetSelectedPictureInfo().GetImage() Is Nothing Then
          Try
            Filmstrip1.GetSelectedPictureInfo().SetImage(Image.FromStream(Globals.Session.DecryptStream(Globals.Storage.ReadStream(Filmstrip1.GetSelectedPictureInfo().GetFileName()))))
          Catch ex As Exception
            Filmstrip1.GetSelectedPictureInfo().SetImage(Image.FromStream(Globals.Storage.ReadStream(Filmstrip1.GetSelectedPictureInfo().GetFileName())))
          End Try
        End If
        viewer.SetPhotoImage(Filmstrip1.GetSelectedPictureInfo().GetImage())
        viewer.ShowPhoto()
        ' The viewer is never shown as a dialog here; it is only given the image so that its print
        ' preview can run.
        viewer.OnPrintPreviewClick(Nothing, Nothing)
      End Using
    End If
  End Sub

  Private Sub PrintToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintToolStripMenuItem.Click
    If Filmstrip1.GetSelectedPictureInfo() IsNot Nothing Then
      If Array.IndexOf(Filmstrip1.ImageExtensions, Path.GetExtension(Filmstrip1.GetSelectedPictureInfo().GetFileName()).ToUpperInvariant()) = -1 Then
        Me.Cursor = Cursors.WaitCursor
        ' Non-photo files are printed by the shell's "print" verb on a decrypted temporary copy,
        ' which is deleted once the printing program exits.
        Dim tempFile As String = Path.Combine(Path.GetTempPath(), Path.GetFileName(Filmstrip1.GetSelectedPictureInfo().GetFileName()))
        Using fs As New FileStream(tempFile, FileMode.Create)
          BriteRenApp.CopyStream(Globals.Session.DecryptStream(Globals.Storage.ReadStream(Filmstrip1.GetSelectedPictureInfo().GetFileName())), fs)
        End Using
        Try
          Using proc As New Process
            proc.StartInfo.UseShellExecute = True
            proc.StartInfo.FileName = tempFile
            proc.StartInfo.Verb = "print"
            proc.Start()
            proc.WaitForExit()
          End Using
        Catch ex As Exception
          cTaskDialog.MessageBox(Me, My.Application.Info.ProductName, "Error", "The file could not be printed.", eTaskDialogButtons.OK, eSysIcons.Warning)
        End Try
        Try
          My.Computer.FileSystem.DeleteFile(tempFile)
        Catch ex As Exception
          cTaskDialog.MessageBox(Me, My.Application.Info.ProductName, "Cleanup failed", "The temporary file could not be deleted: " & tempFile, eTaskDialogButtons.OK, eSysIcons.Warning)
        End Try
        Me.Cursor = Cursors.Default
        Return
      End If
      ' Photos are printed through the viewer's own print command with the image loaded on demand.
      Using viewer As New FViewPhoto
        If Filmstrip1.GetSelectedPictureInfo().GetImage() Is Nothing Then
          Try
            Filmstrip1.GetSelectedPictureInfo().SetImage(Image.FromStream(Globals.Session.DecryptStream(Globals.Storage.ReadStream(Filmstrip1.GetSelectedPictureInfo().GetFileName()))))
          Catch ex As Exception
            Filmstrip1.GetSelectedPictureInfo().SetImage(Image.FromStream(Globals.Storage.ReadStream(Filmstrip1.GetSelectedPictureInfo().GetFileName())))
          End Try
        End If
        viewer.SetPhotoImage(Filmstrip1.GetSelectedPictureInfo().GetImage())
        viewer.ShowPhoto()
        viewer.OnPrintClick(Nothing, Nothing)
      End Using
    End If
  End Sub

  ''' <summary>
  ''' Returns the first index at or after start whose extension is in ImageExtensions, or -1; if
  ''' only the second entry is a photo, NextPhotoIndex(0) returns 1 and NextPhotoIndex(2) returns
  ''' -1.
  ''' </summary>
  Private Function NextPhotoIndex(ByVal start As Integer) As Integer
    For i As Integer = start To Filmstrip1.Pictures.Count - 1
      If Array.IndexOf(Filmstrip1.ImageExtensions, Path.GetExtension(Filmstrip1.Pictures(i).GetFileName()).ToUpperInvariant()) <> -1 Then
        Return i
      End If
    Next
    Return -1
  End Function

  Private Sub printDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles printDocument1.PrintPage
    Dim Printphoto As PictureInfo

    e.Graphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
    e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

    'make sure we add only supported image formats
    While Array.IndexOf(Filmstrip1.ImageExtensions, IO.Path.GetExtension(Filmstrip1.Pictures(PrintIndex).GetFileName()).ToUpperInvariant) = -1
      ' Entries that are not photos are skipped; reaching the last entry without a photo ends the
      ' job without drawing.
      If PrintIndex < Filmstrip1.Pictures.Count - 1 Then
        PrintIndex += 1
      Else
        e.HasMorePages = False
        Exit Sub
      End If

    End While

    Printphoto = Filmstrip1.Pictures(PrintIndex)
    ' The image is decoded on demand for pictures whose thumbnail came from the cache.
    If Printphoto.GetImage() Is Nothing Then
      Try
        Printphoto.SetImage(System.Drawing.Image.FromStream(Globals.Session.DecryptStream(Globals.Storage.ReadStream(Printphoto.GetFileName()))))
      Catch ex As Exception
        Printphoto.SetImage(System.Drawing.Image.FromStream(Globals.Storage.ReadStream(Printphoto.GetFileName())))
      End Try
    End If

    Dim r As Rectangle = e.MarginBounds
    Dim resizeHt As Double
    Dim resizeWt As Double

    ' Each ratio is the scale that fits one side into the margins, and the smaller one is applied
    ' to both sides to keep the aspect ratio; with 650x900 margins and a 1300x1200 image, the
    ' ratios are 0.5 and 0.75, so the drawing is 650x600.
    resizeWt = CDbl(r.Width) / CDbl(Printphoto.GetImage().Width)
    resizeHt = CDbl(r.Height) / CDbl(Printphoto.GetImage().Height)
    Dim isSuccess As Boolean = True

    ' When the two ratios are equal, neither branch runs and r keeps the margin size, which
    ' already has the image's aspect ratio.
    If isSuccess = (resizeHt < resizeWt) Then
      r.Height = CInt(CDbl(Printphoto.GetImage().Height) * resizeHt)
      r.Width = CInt(CDbl(Printphoto.GetImage().Width) * resizeHt)
    ElseIf isSuccess = (resizeHt > resizeWt) Then
      r.Height = CInt(CDbl(Printphoto.GetImage().Height) * resizeWt)
      r.Width = CInt(CDbl(Printphoto.GetImage().Width) * resizeWt)
    End If

    ' An image smaller than the fitted rectangle on both sides is drawn at its own pixel size
    ' rather than enlarged.
    If Printphoto.GetImage().Height < r.Height And Printphoto.GetImage().Width < r.Width Then
      r.Width = Printphoto.GetImage().Width
      r.Height = Printphoto.GetImage().Height
    End If
    e.Graphics.DrawImage(Printphoto.GetImage(), r)
    e.Graphics.Dispose()

    ' PrintIndex moves on to the next photo for the next page. The job stops after the last photo
    ' in the strip.
    Dim nextPhoto As Integer = NextPhotoIndex(PrintIndex + 1)
    If nextPhoto = -1 Then
      e.HasMorePages = False
    Else
      e.HasMorePages = True
      PrintIndex = nextPhoto
    End If
  End Sub

#End Region
End Class
