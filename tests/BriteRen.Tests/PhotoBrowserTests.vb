Imports System.Drawing.Printing
Imports System.Globalization
Imports System.IO
Imports System.Reflection

''' <summary>
''' The photo and file strip of the item editors, hosted alone on a form for one item's page and
''' driven through its own handlers. Stored files live encrypted under "page/name".
''' </summary>
<Collection("UI")>
Public Class PhotoBrowserTests

    <Fact>
    Public Sub AddedFilesAreStoredEncryptedAndListedWhenTheStripOpensAgain()
        TestEnvironment.Reset()
        Dim id As Integer = TestEnvironment.AddItem("firearm", "Rifle")
        ' Plain source files are written to a temp folder. They are the originals that the stored,
        ' encrypted copies are compared against.
        Dim manual As String = SourceFile("manual.txt", Text.Encoding.UTF8.GetBytes("Cleaning steps"))
        Dim receipt As String = SourceFile("receipt.pdf", Text.Encoding.UTF8.GetBytes("%PDF-1.4 receipt"))

        Using strip As New HostedStrip(id)
            Using driver As New DialogDriver()
                ' The open-file dialog: the path typed into its name box, then Open.
                driver.Answer(Function(f) FindButton(f, "Open") IsNot Nothing,
                              Sub(f)
                                  ' Searches every descendant control for the first editable combo
                                  ' box and puts the full path into it as the file name.
                                  Descendants(f).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = manual
                                  TestEnvironment.Click(f, "Open")
                              End Sub)
                ' ToolStripButton3 opens the file dialog. Its answer was queued above, before this
                ' click.
                strip.Browser.ToolStripButton3.PerformClick()
                Assert.Equal(0, driver.Pending)
            End Using
            ' The second file arrives through the drag-and-drop handler instead of the dialog, so
            ' both ways of adding are covered.
            Drop(strip.Browser, receipt)
        End Using

        ' A storage handle is the item ID in invariant culture, a slash, then the file name. For
        ' example, item 7's manual is "7/manual.txt".
        Dim page As String = id.ToString(CultureInfo.InvariantCulture)
        Assert.Equal({"manual.txt", "receipt.pdf"}, Sorted(Globals.Storage.ListFiles(page)))
        For Each source As String In {manual, receipt}
            Dim stored As Byte() = Globals.Storage.ReadStream(page & "/" & Path.GetFileName(source)).ToArray()
            Assert.NotEqual(File.ReadAllBytes(source), stored)
            ' The stored bytes differ from the source, yet decrypting them with the session
            ' returns the exact source bytes. So the store holds an encrypted copy, not a changed
            ' file.
            Assert.Equal(File.ReadAllBytes(source), DirectCast(Globals.Session.DecryptStream(New MemoryStream(stored)), MemoryStream).ToArray())
        Next
        Using strip As New HostedStrip(id)
            ' A new strip on the same page lists the files from storage, and its captions drop the
            ' extension.
            Assert.Equal({"manual", "receipt"}, strip.Captions)
        End Using
    End Sub

    <Fact>
    Public Sub FilesAreRenamedAndDeletedTogetherWithTheirThumbnails()
        TestEnvironment.Reset()
        Dim page As String = TestEnvironment.AddItem("ammunition", "Match load").ToString(CultureInfo.InvariantCulture)
        ' Store encrypts and writes straight to storage without going through the strip. Here
        ' target.txt has a .thumb companion and box.txt has none.
        Store(page & "/target.txt", "50 m group")
        Store(page & "/target.txt.thumb", "thumbnail")
        Store(page & "/box.txt", "box label")

        Using strip As New HostedStrip(CInt(page))
            Using driver As New DialogDriver()
                driver.Answer(Of FRenameBox)(Sub(f)
                                                 f.txtName.Text = "group"
                                                 f.OK_Button.PerformClick()
                                             End Sub)
                ' Choose opens the context menu on "target" and picks Rename. The queued
                ' FRenameBox answer supplies the new name "group".
                strip.Choose("target", strip.Gallery.RenameImageMenuItem)
                Assert.Equal(0, driver.Pending)
            End Using
            Assert.Equal({"box", "group"}, strip.Captions)
            ' The rename keeps the ".txt" extension, moves the .thumb along under the new name,
            ' and leaves the content as it was.
            Assert.Equal({"box.txt", "group.txt", "group.txt.thumb"}, Sorted(Globals.Storage.ListFiles(page)))
            Assert.Equal("50 m group", Read(page & "/group.txt"))

            Using driver As New DialogDriver()
                ' Click returns the driver, so answers can be chained. The first confirmation gets
                ' "Keep" and the second gets "Delete".
                driver.Click("Keep").Click("Delete")
                strip.Select("group")
                ' The toolbar delete is answered "Keep" and removes nothing. The context-menu
                ' delete is answered "Delete" and removes the file together with its .thumb.
                strip.Browser.ToolStripButton4.PerformClick()
                Assert.Equal({"box", "group"}, strip.Captions)
                strip.Choose("group", strip.Gallery.DeleteImageMenuItem)
                Assert.Equal(0, driver.Pending)
            End Using
            Assert.Equal({"box"}, strip.Captions)
            Assert.Equal({"box.txt"}, Sorted(Globals.Storage.ListFiles(page)))
        End Using
    End Sub

    ''' <summary>
    ''' Photo recognition rests on hidden extensions, so under the stand-in no file is a photo. Here
    ''' the strip is told to take the made-up extension ".SHOT" as a photo extension, which reaches
    ''' the photo paths: thumbnail cache, viewer with rotation, one printed page per photo.
    ''' </summary>
    <Fact>
    Public Sub PhotosKeepAThumbnailAreRotatedInTheViewerAndPrintEachOnItsOwnPage()
        TestEnvironment.Reset()
        Dim id As Integer = TestEnvironment.AddItem("firearm", "Rifle")
        Dim page As String = id.ToString(CultureInfo.InvariantCulture)
        ' The two photos are 300×200 PNGs in one solid colour each. notes.txt is the one entry
        ' that is not a photo.
        Dim files As String() = {SourceFile("range.shot", Png(300, 200, Color.Red)), SourceFile("bench.shot", Png(300, 200, Color.Blue)), SourceFile("notes.txt", Text.Encoding.UTF8.GetBytes("notes"))}

        ' ".SHOT" is uppercase while the files end in ".shot". The thumbnails listed next show
        ' that the extension match ignores case.
        Using strip As New HostedStrip(id, ".SHOT")
            Drop(strip.Browser, files)
        End Using
        ' Only the two photos got a .thumb entry, and notes.txt got none.
        Assert.Equal({"bench.shot", "bench.shot.thumb", "notes.txt", "range.shot", "range.shot.thumb"}, Sorted(Globals.Storage.ListFiles(page)))
        Using thumb As Image = Image.FromStream(Globals.Session.DecryptStream(Globals.Storage.ReadStream(page & "/range.shot.thumb")))
            ' The thumbnail is narrower than the 300-pixel photo and still wider than tall, so it
            ' keeps the landscape shape.
            Assert.True(thumb.Width < 300 AndAlso thumb.Width > thumb.Height)
        End Using

        Using strip As New HostedStrip(id, ".SHOT")
            ' Listed from the thumbnail cache: the full photo stays unloaded.
            Assert.Equal({"bench", "notes", "range"}, strip.Captions)
            Assert.True(strip.Gallery.Pictures.All(Function(p) p.GetImage() Is Nothing AndAlso p.GetThumbnail() IsNot Nothing))

            Dim printed As New List(Of Color)
            ' The print handler is private, so it is reached by reflection. Each Invoke draws one
            ' page onto a 400×400 bitmap whose margin bounds run from 50 to 350.
            Dim handler As MethodInfo = GetType(PhotoBrowser).GetMethod("printDocument1_PrintPage", BindingFlags.NonPublic Or BindingFlags.Instance)
            Do
                Using sheet As New Bitmap(400, 400), g As Graphics = Graphics.FromImage(sheet)
                    Dim args As New PrintPageEventArgs(g, New Rectangle(50, 50, 300, 300), New Rectangle(0, 0, 400, 400), Nothing)
                    handler.Invoke(strip.Browser, {Nothing, args})
                    ' Point (60, 60) lies inside the margin bounds. A photo page shows its fill
                    ' colour there, while a page with nothing drawn keeps the new bitmap's ARGB
                    ' value 0.
                    printed.Add(sheet.GetPixel(60, 60))
                    ' The loop ends when the handler reports no more pages. The cap of five pages
                    ' stops a handler that never clears HasMorePages from looping for ever.
                    If Not args.HasMorePages Then Exit Do
                End Using
            Loop While printed.Count < 5
            ' Each photo prints once, on its own page; other files put nothing on a page.
            Assert.Equal({Color.Blue.ToArgb(), Color.Red.ToArgb()}, printed.Select(Function(c) c.ToArgb()).Where(Function(c) c <> 0).OrderBy(Function(c) c).ToArray())

            Using driver As New DialogDriver()
                ' The viewer answer rotates the photo once and then closes the viewer.
                driver.Answer(Of FViewPhoto)(Sub(f)
                                                 f.RotateButton.PerformClick()
                                                 f.Close()
                                             End Sub)
                strip.Select("range")
                ' ToolStripButton1 opens the viewer for the thumbnail picked by Select.
                strip.Browser.ToolStripButton1.PerformClick()
                Assert.Equal(0, driver.Pending)
            End Using
        End Using
        Using photo As Image = Image.FromStream(Globals.Session.DecryptStream(Globals.Storage.ReadStream(page & "/range.shot")))
            ' The 300×200 photo comes back as 200×300, so the rotation was written back to
            ' storage.
            Assert.Equal(New Size(200, 300), photo.Size)
        End Using
        ' The viewer dropped the old thumbnail and the reload made a new, upright one.
        Using thumb As Image = Image.FromStream(Globals.Session.DecryptStream(Globals.Storage.ReadStream(page & "/range.shot.thumb")))
            Assert.True(thumb.Height > thumb.Width)
        End Using

        ' Without the made-up extension no entry is a photo: Print All says so and opens no print dialog.
        Using strip As New HostedStrip(id), driver As New DialogDriver()
            ' Print All finds no photo here. The single dialog seen is the one answered OK, so no
            ' print dialog opened.
            driver.Click("OK")
            strip.Browser.PrintAllToolStripMenuItem.PerformClick()
            Assert.StartsWith("Form: ", Assert.Single(driver.Seen))
        End Using
    End Sub

    <Fact>
    Public Sub StartUpKeepsTheStripsFilesAndDropsOrphanedThumbnailsAndFolders()
        TestEnvironment.Reset()
        TestEnvironment.SetReturningUser()
        Dim id As Integer = TestEnvironment.AddItem("firearm", "Rifle")
        Dim page As String = id.ToString(CultureInfo.InvariantCulture)
        ' The ID one past the new item belongs to no item, so its folder is orphaned.
        Dim noItem As String = (id + 1).ToString(CultureInfo.InvariantCulture)
        Store(page & "/range.jpg", "photo")
        Store(page & "/range.jpg.thumb", "thumbnail")
        ' deleted.jpg.thumb has no photo beside it, unlike range.jpg.thumb.
        Store(page & "/deleted.jpg.thumb", "thumbnail")
        Store(noItem & "/manual.txt", "left behind")

        Using driver As New DialogDriver(), main As New FMain()
            ' EnterPassword answers the startup password prompt for the returning user.
            driver.EnterPassword()
            main.Show()
            Assert.Equal(0, driver.Pending)
        End Using

        ' Startup kept the photo and its thumbnail, removed the thumbnail without a photo, and
        ' removed the folder of the missing item.
        Assert.Equal({"range.jpg", "range.jpg.thumb"}, Sorted(Globals.Storage.ListFiles(page)))
        Assert.DoesNotContain(noItem, Globals.Storage.ListDirectories(String.Empty))
    End Sub

#Region " Helpers "

    ''' <summary>A form holding one strip for a page, shown, so its Load lists the page.</summary>
    Private NotInheritable Class HostedStrip
        Implements IDisposable

        Private ReadOnly host As New Form()
        Friend ReadOnly Browser As New PhotoBrowser()

        Friend Sub New(ByVal page As Integer, Optional ByVal photoExtension As String = Nothing)
            Browser.PageIndex = page
            ' The strip's photo extension list is replaced only when an extension is given;
            ' otherwise the strip keeps its own list.
            If photoExtension IsNot Nothing Then Browser.Filmstrip1.ImageExtensions = {photoExtension}
            Browser.Dock = DockStyle.Fill
            host.ClientSize = New Size(800, 200)
            host.Controls.Add(Browser)
            ' The host is shown and DoEvents is run, so the strip's Load lists the page before the
            ' constructor returns.
            host.Show()
            Application.DoEvents()
        End Sub

        Friend ReadOnly Property Gallery As ThumbnailGallery
            Get
                Return Browser.Filmstrip1
            End Get
        End Property

        Friend Function Captions() As String()
            ' Captions are sorted ordinally, so assertions compare against a fixed order;
            ' uppercase sorts before lowercase.
            Return Gallery.Pictures.Select(Function(p) p.GetName()).OrderBy(Function(n) n, StringComparer.Ordinal).ToArray()
        End Function

        Private Function Thumbnail(ByVal caption As String) As PictureBox
            For Each cell As Control In Gallery.ThumbnailPanel.Controls
                ' Each cell of ThumbnailPanel is expected to hold one Label and one PictureBox.
                ' Single throws if a cell has none or more than one.
                If cell.Controls.OfType(Of Label)().Single().Text = caption Then Return cell.Controls.OfType(Of PictureBox)().Single()
            Next
            Throw New ArgumentException("no thumbnail " & caption)
        End Function

        ''' <summary>Clicks the thumbnail with the left button.</summary>
        Friend Sub [Select](ByVal caption As String)
            ' OnMouseClick is protected, so it is invoked by reflection. The left button at (5, 5)
            ' runs the thumbnail's click handling without real input.
            GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Thumbnail(caption), {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
        End Sub

        ''' <summary>Opens the thumbnail's context menu as a right click does (WM_CONTEXTMENU) and chooses item.</summary>
        Friend Sub Choose(ByVal caption As String, ByVal item As ToolStripMenuItem)
            Dim box As PictureBox = Thumbnail(caption)
            Dim at As Point = box.PointToScreen(New Point(5, 5))
            ' lParam packs the screen point with Y in the high word and X in the low word. For
            ' example, (120, 40) gives 40 << 16 Or 120 = 2621560.
            Dim message As Message = Message.Create(box.Handle, &H7B, box.Handle, New IntPtr((at.Y << 16) Or (at.X And &HFFFF)))
            ' WndProc is called by reflection, so the context menu opens from this thumbnail
            ' before the item is clicked.
            GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {message})
            item.PerformClick()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            host.Dispose()
        End Sub
    End Class

    ''' <summary>Drops files on the strip as the desktop does.</summary>
    Private Shared Sub Drop(ByVal browser As PhotoBrowser, ByVal ParamArray files As String())
        Dim data As New DataObject(DataFormats.FileDrop, files)
        ' The dropped data carries the paths in FileDrop format. It goes to ThumbnailPanel's
        ' protected OnDragDrop with Copy allowed and chosen.
        GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(browser.Filmstrip1.ThumbnailPanel, {New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)})
    End Sub

    Private Shared Function SourceFile(ByVal name As String, ByVal content As Byte()) As String
        ' All source files share one temp folder, so a file of the same name overwrites an earlier
        ' one.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "photo-browser-tests")
        Directory.CreateDirectory(folder)
        File.WriteAllBytes(Path.Combine(folder, name), content)
        Return Path.Combine(folder, name)
    End Function

    Private Shared Function Png(ByVal width As Integer, ByVal height As Integer, ByVal fill As Color) As Byte()
        Using picture As New Bitmap(width, height), g As Graphics = Graphics.FromImage(picture), ms As New MemoryStream()
            g.Clear(fill)
            picture.Save(ms, Imaging.ImageFormat.Png)
            Return ms.ToArray()
        End Using
    End Function

    Private Shared Sub Store(ByVal handle As String, ByVal content As String)
        ' The page folder is created before the write. The content is encrypted with the current
        ' session, and the result must be a MemoryStream or the cast throws.
        Globals.Storage.CreateDirectory(Path.GetDirectoryName(handle))
        Using ms As New MemoryStream(Text.Encoding.UTF8.GetBytes(content))
            Globals.Storage.WriteStream(handle, DirectCast(Globals.Session.EncryptStream(ms), MemoryStream))
        End Using
    End Sub

    Private Shared Function Read(ByVal handle As String) As String
        ' Does the reverse of Store: it decrypts with the current session and decodes the bytes as
        ' UTF-8.
        Return Text.Encoding.UTF8.GetString(DirectCast(Globals.Session.DecryptStream(Globals.Storage.ReadStream(handle)), MemoryStream).ToArray())
    End Function

    Private Shared Function Sorted(ByVal names As IEnumerable(Of String)) As String()
        Return names.OrderBy(Function(n) n, StringComparer.Ordinal).ToArray()
    End Function

    ''' <summary>
    ''' Walks the control tree depth first, yielding each child before that child's own descendants.
    ''' </summary>
    Private Shared Iterator Function Descendants(ByVal parent As Control) As IEnumerable(Of Control)
        For Each c As Control In parent.Controls
            Yield c
            For Each d As Control In Descendants(c)
                Yield d
            Next
        Next
    End Function

#End Region
End Class
