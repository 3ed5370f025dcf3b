Imports System.IO

''' <summary>
''' Export, reports, printing, help and the rest of the Utilities menu, run from the main window on
''' items stored the way the editors store them. Needs a display (xvfb-run -a).
''' </summary>
<Collection("UI")>
Public Class ReportsTests

    ''' <summary>Opens the main window of a returning user on the items already added.</summary>
    Private Shared Function OpenMain(ByVal driver As DialogDriver) As FMain
        ' The shared data set's XML is copied into the settings' Data before the window is
        ' created, so the window opens on the items added beforehand.
        SettingsAccessor.GetSettings().Data = DataSetXmlHelper.GetDataSetXml(Globals.StorageData)
        Dim main As New FMain()
        ' The password step is queued before Show because the dialog appears during Show; the
        ' driver's timer answers it while Show waits.
        driver.EnterPassword()
        main.Show()
        ' IsLoaded shows that the password was accepted and loading went through.
        Assert.True(main.IsLoaded)
        Return main
    End Function

    ''' <summary>Two firearms; returns the first one's id.</summary>
    Private Shared Function AddTwoFirearms() As Integer
        ' Reset gives a fresh store and data set, so each test's ids and rows start from nothing.
        TestEnvironment.Reset()
        TestEnvironment.SetReturningUser()
        ' Model is also shown as a grid column.
        Globals.StorageData.GetColumnListingTable().LoadDataRow(New Object() {"firearm", "Model", "1", 60}, True)
        ' 24" holds a quote that CSV output must double, and "Pistol, B" holds a comma that moves
        ' a plain split.
        Dim id As Integer = TestEnvironment.AddItem("firearm", "Rifle A", "Model", "M70", "Barrel Length", "24""")
        TestEnvironment.AddItem("firearm", "Pistol, B", "Model", "P226", "Round Count", "900")
        Return id
    End Function

    ''' <summary>True when a control at any depth shows exactly text (message boxes are labels).</summary>
    Private Shared Function Shows(ByVal parent As Control, ByVal text As String) As Boolean
        For Each c As Control In parent.Controls
            ' Recursive: a match on the control itself or on any descendant counts; the comparison
            ' is exact and case-sensitive.
            If c.Text = text OrElse Shows(c, text) Then Return True
        Next
        Return False
    End Function

    Private Shared Function NewFolder() As String
        ' A random name under the temp path keeps each test's output apart.
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    <Fact>
    Public Sub CsvExportsWriteEveryFieldOrOnlyTheShownColumns()
        AddTwoFirearms()
        Dim folder As String = NewFolder()
        ' Export dialogs start in this folder.
        SettingsAccessor.GetSettings().LastExportLocation = folder
        Using driver As New DialogDriver(), main As FMain = OpenMain(driver)
            ' Steps are queued in the order the dialogs will appear: the first export's save
            ' dialog gets its path and Save, then OK is clicked in the next dialog that has one.
            driver.FileDialog(Path.Combine(folder, "all.csv"), "Save").Click("OK")
            TestEnvironment.Click(main, "CSV For Spreadsheets")
            ' The second export needs its save dialog and then the information box with the
            ' export-complete caption.
            driver.FileDialog(Path.Combine(folder, "shown.csv"), "Save")
            driver.Answer(Function(f) Shows(f, "Information: " & CommonStrings.ExportCompleteTaskCaption), Sub(f) TestEnvironment.Click(f, "OK"))
            TestEnvironment.Click(main, "CSV For Spreadsheets (Below Columns Only)")
            ' Zero pending proves that every queued dialog appeared and was answered.
            Assert.Equal(0, driver.Pending)
        End Using

        ' Every field the firearm editor has, in its tab order, with the header title-cased.
        Dim all As String() = File.ReadAllLines(Path.Combine(folder, "all.csv"))
        ' A header line, then one line per firearm.
        Assert.Equal(3, all.Length)
        Dim header As New List(Of String)(all(0).Split(","c))
        Assert.Equal(New String() {"""Name""", """Manufacturer""", """Model"""}, header.GetRange(0, 3))
        Dim barrel As Integer = header.IndexOf("""Barrel Length""")
        Dim rounds As Integer = header.IndexOf("""Round Count""")
        Assert.True(barrel > 0 AndAlso rounds > 0)
        ' Inside a quoted field the embedded quote is doubled, so 24" becomes "24""".
        Assert.Equal("""24""""""", all(1).Split(","c)(barrel))
        ' Manufacturer was never set, so it is written as an empty quoted field.
        Assert.StartsWith("""Rifle A"","""",""M70"",", all(1))
        Assert.StartsWith("""Pistol, B"","""",""P226"",", all(2))
        ' The comma inside "Pistol, B" moves a plain split by one.
        Assert.Equal("""900""", all(2).Split(","c)(rounds + 1))

        ' Only the visible grid columns, with no delimiter after the last field.
        Assert.Equal(New String() {"""Name"",""Model""", """Rifle A"",""M70""", """Pistol, B"",""P226"""}, File.ReadAllLines(Path.Combine(folder, "shown.csv")))
        ' The recursive delete removes the exported files along with the folder.
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub HtmlReportsGetAllRowsTheSelectedRowOrTheEditedItem()
        ' The rifle's id is kept for the editor report further down.
        Dim rifle As Integer = AddTwoFirearms()
        Dim tables As New List(Of DataTable)
        Using driver As New DialogDriver(), main As FMain = OpenMain(driver)
            ' Each report form must carry the Firearm item type; Copy takes a snapshot of its
            ' table before Cancel closes the form.
            Dim keep As Action(Of FReport) = Sub(f)
                                                 Assert.Equal("Firearm", f.ItemType)
                                                 tables.Add(f.ReportDataTable.Copy())
                                                 f.Cancel_Button.PerformClick()
                                             End Sub
            driver.Answer(keep)
            TestEnvironment.Click(main, "HTML Report")
            ' Only the second grid row stays selected, so the selected-item report should hold
            ' Pistol, B alone.
            main.dataGridView.ClearSelection()
            main.dataGridView.Rows(1).Selected = True
            driver.Answer(keep)
            TestEnvironment.Click(main, "HTML Report (Selected Item Only)")
            ' The editor is opened on the rifle and its model box is changed without saving, which
            ' shows whether the report reads the boxes or the stored row.
            Using editor As New FFirearm()
                editor.Id = rifle
                editor.Show()
                editor.txtModel.Text = "M70 Featherweight"
                driver.Answer(keep)
                TestEnvironment.Click(editor, "Report")
            End Using
            Assert.Equal(0, driver.Pending)
        End Using

        ' Rows come in insertion order: the rifle first, then the pistol.
        Assert.Equal(New String() {"Rifle A", "Pistol, B"}, tables(0).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Name"))))
        Assert.Equal("24""", tables(0).Rows(0)("Barrel Length"))
        Assert.Equal("900", tables(0).Rows(1)("Round Count"))
        Assert.Equal("Pistol, B", tables(1).Rows.Cast(Of DataRow)().Single()("Name"))
        Assert.Equal("P226", tables(1).Rows(0)("Model"))
        ' The editor reports what its boxes hold, saved or not.
        Assert.Equal("M70 Featherweight", tables(2).Rows.Cast(Of DataRow)().Single()("Model"))
        ' The editor's report has the same column set as the all-rows report.
        Assert.Equal(tables(0).Columns.Count, tables(2).Columns.Count)
    End Sub

    <Fact>
    Public Sub SavedReportIsThePreviewEvenWithACustomStyleSheet()
        AddTwoFirearms()
        Dim folder As String = NewFolder()
        Dim xsl As String = Path.Combine(folder, "custom.xsl")
        ' The text-output sheet makes the saved file exactly custom:<title>:<row count>, which is
        ' easy to compare.
        File.WriteAllText(xsl, "<xsl:stylesheet version=""1.0"" xmlns:xsl=""http://www.w3.org/1999/XSL/Transform""><xsl:output method=""text""/>" &
                          "<xsl:template match=""/report"">custom:<xsl:value-of select=""title""/>:<xsl:value-of select=""count(row)""/></xsl:template></xsl:stylesheet>")
        ' ReportLocation points into the test folder, which is deleted at the end.
        SettingsAccessor.GetSettings().ReportLocation = Path.Combine(folder, "last.html")
        Using driver As New DialogDriver(), main As FMain = OpenMain(driver)
            ' The False run comes first and types the title that the True run then reuses.
            For Each custom As Boolean In New Boolean() {False, True}
                ' The Boolean is concatenated as its text, giving False.html and True.html.
                Dim report As String = Path.Combine(folder, custom & ".html")
                ' The title typed in the first report is remembered for the second. OK is posted,
                ' so that this step returns before the save dialog's loop starts.
                driver.Answer(Of FReport)(Sub(r)
                                              If custom Then
                                                  ' The path and the ticked CheckBox1 together must
                                                  ' make the saved file come from this sheet, as the
                                                  ' "custom:My guns:2" check shows.
                                                  r.txtCustomXSLTFilename.Text = xsl
                                                  r.CheckBox1.Checked = True
                                              Else
                                                  r.txtReportName.Text = "My guns"
                                              End If
                                              r.BeginInvoke(New Action(AddressOf r.OK_Button.PerformClick))
                                          End Sub)
                driver.FileDialog(report, "Save")
                ' Then the button with this resource text is clicked in the next dialog that shows
                ' it.
                driver.Click(ResourceStrings.aap(618668012))
                ' With no selection the report covers both firearms, hence the row count of 2.
                TestEnvironment.Click(main, "HTML Report")
                Assert.Equal(0, driver.Pending)
                If custom Then
                    ' The title comes from the first run and the 2 from the two firearms.
                    Assert.Equal("custom:My guns:2", File.ReadAllText(report))
                Else
                    Dim html As String = File.ReadAllText(report)
                    Assert.Contains("<title>My guns</title>", html)
                    ' The comma in the name passes into the HTML cell unchanged.
                    Assert.Contains("<td>Pistol, B</td>", html)
                    Assert.Contains("<td>M70</td>", html)
                End If
            Next
        End Using
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub PrintPreviewCountsThePagesOfALongGrid()
        TestEnvironment.Reset()
        TestEnvironment.SetReturningUser()
        ' The names run Rifle 001 to Rifle 100, enough rows for several pages.
        For i As Integer = 1 To 100
            TestEnvironment.AddItem("firearm", "Rifle " & i.ToString("000"))
        Next
        Dim pages As Integer = 0
        Using driver As New DialogDriver(), main As FMain = OpenMain(driver)
            driver.Answer(Of PrintPreviewDialog)(Sub(f)
                                                     ' StartPage stops at the last page.
                                                     Application.DoEvents()
                                                     ' A value far beyond the last page is clamped.
                                                     f.PrintPreviewControl.StartPage = 1000
                                                     ' StartPage is zero-based, so adding one gives the
                                                     ' count; 100 rows at about 35 per page comes to 3.
                                                     pages = f.PrintPreviewControl.StartPage + 1
                                                     f.Close()
                                                 End Sub)
            TestEnvironment.Click(main, "Print Preview")
            Assert.Equal(0, driver.Pending)
        End Using
        ' About 35 rows fit on a landscape page.
        Assert.InRange(pages, 2, 5)
    End Sub

    <Fact>
    Public Sub PrintSendsTheGridToTheDefaultPrinter()
        ' The default printer is a cups-pdf queue (.ci/run), which writes each job to ~/PDF.
        Dim output As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        ' CreateDirectory does nothing if the folder already exists.
        Directory.CreateDirectory(output)
        ' A snapshot of the files already there, so that only this test's PDFs are counted.
        Dim before As New HashSet(Of String)(Directory.GetFiles(output))
        AddTwoFirearms()
        ' Margins chosen in page setup are printed with, and stay as chosen for the next job.
        Dim settings As New Printing.PageSettings() With {.Margins = New Printing.Margins(100, 100, 100, 100)}
        Using driver As New DialogDriver(), main As FMain = OpenMain(driver)
            ' The first job comes from the menu item, and its Print dialog is answered with OK.
            driver.Answer(Function(f) f.Text = "Print", Sub(f) TestEnvironment.Click(f, "OK"))
            main.printItem.PerformClick()
            ' A second Print dialog is queued for the DataGridPrinter job below.
            driver.Answer(Function(f) f.Text = "Print", Sub(f) TestEnvironment.Click(f, "OK"))
            Using printer As New DataGridPrinter(main.dataGridView)
                ' This job is printed with the 100-unit margins.
                printer.SetPageSettings(settings)
                printer.Print(main, Printing.PrintAction.PrintToPrinter)
            End Using
            Assert.Equal(0, driver.Pending)
        End Using
        Assert.Equal(100, settings.Margins.Left)
        ' Only new files with content count, so a PDF that is still empty is not counted yet.
        Dim printed As Func(Of String()) = Function() Directory.GetFiles(output, "*.pdf").Where(Function(f) Not before.Contains(f) AndAlso New FileInfo(f).Length > 0).ToArray()
        ' Waits up to 30 seconds for both jobs, the menu job and the DataGridPrinter job.
        TestEnvironment.WaitFor(Function() printed().Length > 1, 30000)
        Dim files As String() = printed()
        Assert.Equal(2, files.Length)
        For Each f As String In files
            ' Each output must begin with the PDF header.
            Assert.StartsWith("%PDF", File.ReadAllText(f))
            File.Delete(f)
        Next
    End Sub

    <Fact>
    Public Sub CheckForNewReleaseTellsNewerSameOrUnreachable()
        AddTwoFirearms()
        Dim site As String = NewFolder()
        ' The version file sits at the root of the site folder, under a name taken from a
        ' resource.
        Dim versionFile As String = Path.Combine(site, ResourceStrings.aap(618674777))
        ' WebsiteUri is global, so it is saved here and restored in Finally for later tests.
        Dim saved As Uri = Globals.WebsiteUri
        ' The trailing separator makes names resolved against this Uri land inside the folder,
        ' which then serves as the website.
        Globals.WebsiteUri = New Uri(site & Path.DirectorySeparatorChar)
        Try
            Using driver As New DialogDriver(), main As FMain = OpenMain(driver)
                ' 99.1 is above the assembly's version, so the first check must show a release
                ' message, answered with Cancel.
                File.WriteAllText(versionFile, "99.1")
                driver.Answer(Function(f) Shows(f, "Information: " & ResourceStrings.aap(618674751)), Sub(f) TestEnvironment.Click(f, "Cancel"))
                TestEnvironment.Click(main, "Check for New Release")
                ' Writing the running assembly's own version, with a trailing newline, must give a
                ' different message.
                File.WriteAllText(versionFile, GetType(FMain).Assembly.GetName().Version.ToString() & vbLf)
                driver.Answer(Function(f) Shows(f, "Information: " & ResourceStrings.aap(618675086)), Sub(f) TestEnvironment.Click(f, "OK"))
                TestEnvironment.Click(main, "Check for New Release")
                ' With the file gone the check cannot read a version, and a third message is
                ' expected.
                File.Delete(versionFile)
                driver.Answer(Function(f) Shows(f, "Information: " & ResourceStrings.aap(618675026)), Sub(f) TestEnvironment.Click(f, "OK"))
                TestEnvironment.Click(main, "Check for New Release")
                Assert.Equal(0, driver.Pending)
            End Using
        Finally
            Globals.WebsiteUri = saved
            Directory.Delete(site, True)
        End Try
    End Sub

    <Fact>
    Public Sub HelpOpensTheShippedPageAtTheTopic()
        ' A stand-in for the desktop's opener records what it is asked to open.
        Dim bin As String = NewFolder()
        Dim opened As String = Path.Combine(bin, "opened")
        ' The script writes its first argument, without a newline, to the opened file.
        File.WriteAllText(Path.Combine(bin, "xdg-open"), "#!/bin/sh" & vbLf & "printf '%s' ""$1"" > '" & opened & "'" & vbLf)
        ' The script must be executable to be found on PATH.
        Process.Start("chmod", "+x " & Path.Combine(bin, "xdg-open")).WaitForExit()
        Dim savedPath As String = Environment.GetEnvironmentVariable("PATH")
        ' Prepending the folder makes this script win over any other xdg-open.
        Environment.SetEnvironmentVariable("PATH", bin & Path.PathSeparator & savedPath)
        ' The expected help page is a file in the temp folder named from R._1 plus .html.
        Dim helpFile As String = Path.Combine(Path.GetTempPath(), R._1) & ".html"
        Try
            AddTwoFirearms()
            Using driver As New DialogDriver(), main As FMain = OpenMain(driver)
                For Each topic As String In New String() {CommonStrings.MainHelp, "items.htm"}
                    ' Removing the old record lets WaitFor see only this topic's call.
                    If File.Exists(opened) Then File.Delete(opened)
                    If topic = CommonStrings.MainHelp Then
                        TestEnvironment.Click(main, "Help")
                    Else
                        Using editor As New FFirearm()
                            editor.Show()
                            TestEnvironment.Click(editor, "Help")
                        End Using
                    End If
                    ' The opener runs as a separate process, so the test waits for its file to
                    ' appear.
                    TestEnvironment.WaitFor(Function() File.Exists(opened), 5000)
                    ' The page is opened as a file URI with the topic as its fragment.
                    Assert.Equal(New Uri(helpFile).AbsoluteUri & "#" & topic, File.ReadAllText(opened))
                Next
                Assert.Equal(0, driver.Pending)
            End Using
            ' Every topic the program names has its anchor in the page.
            Dim page As String = File.ReadAllText(helpFile)
            ' The list includes topics that are not clicked here, so their anchors are checked
            ' against the page text.
            For Each topic As String In New String() {CommonStrings.MainHelp, "items.htm", "target.htm", "edit_columns_form", "12_understanding_report_setup"}
                Assert.Contains("id=""" & topic & """", page)
            Next
        Finally
            ' PATH is restored even when an assertion above fails.
            Environment.SetEnvironmentVariable("PATH", savedPath)
            Directory.Delete(bin, True)
        End Try
    End Sub

    <Fact>
    Public Sub AboutAndWhatsNewOpen()
        AddTwoFirearms()
        Using driver As New DialogDriver(), main As FMain = OpenMain(driver)
            driver.Answer(Of FAboutBox)(Sub(f)
                                            ' The About box must show the assembly version and the
                                            ' unregistered state.
                                            Assert.Equal("Version " & GetType(FMain).Assembly.GetName().Version.ToString(), f.LabelVersion.Text)
                                            Assert.Equal("Not Registered", f.lblRegistration.Text)
                                            f.OKButton.PerformClick()
                                        End Sub)
            TestEnvironment.Click(main, "About")
            driver.Answer(Of FWhatsNew)(Sub(f)
                                            ' The What's New caption must contain the same
                                            ' version.
                                            Assert.Contains(GetType(FMain).Assembly.GetName().Version.ToString(), f.Text)
                                            f.OK_Button.PerformClick()
                                        End Sub)
            TestEnvironment.Click(main, "What's New")
            Assert.Equal(0, driver.Pending)
        End Using
    End Sub
End Class
