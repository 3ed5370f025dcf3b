Imports System.IO
Imports System.Reflection

''' <summary>
''' The main window's jobs on data entered by hand, run through its own buttons, menus and grid
''' events, with DialogDriver answering the dialogs they open; then the rules under them.
''' </summary>
<Collection("UI")>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' One driver per test, used by Open and by the tests, and disposed last in Dispose.
    ''' </summary>
    Private ReadOnly driver As New DialogDriver()
    ''' <summary>
    ''' Set by Open. It stays Nothing in a test that never opens the window, which Dispose checks.
    ''' </summary>
    Private main As FMain

    Public Sub New()
        ' Every test starts from reset data as a returning user, so opening the window asks for
        ' the password.
        TestEnvironment.Reset()
        TestEnvironment.SetReturningUser()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If main IsNot Nothing Then
            ' Waits for the background save to finish before disposing, so the worker never
            ' outlives the form.
            TestEnvironment.WaitFor(Function() Not main.BackgroundWorker1.IsBusy)
            main.Dispose()
        End If
        driver.Dispose()
    End Sub

#Region "Helpers"
    ''' <summary>Starts the main window as a returning user who types the right password.</summary>
    Private Sub Open()
        ' The password answer is queued before Show because loading the window opens the prompt.
        ' IsLoaded confirms the password was accepted.
        main = New FMain()
        driver.EnterPassword()
        main.Show()
        Application.DoEvents()
        Assert.True(main.IsLoaded)
    End Sub

    Private Function Rows() As IEnumerable(Of DataGridViewRow)
        Return main.dataGridView.Rows.Cast(Of DataGridViewRow)()
    End Function

    ''' <summary>The names in the grid, top to bottom.</summary>
    Private Function Names() As String()
        ' Reads the Name cell of each row in grid order, which is the displayed sort order.
        Return Rows().Select(Function(r) CStr(r.Cells("Name").Value)).ToArray()
    End Function

    Private Function ShownColumns() As String()
        ' Takes only visible columns, ordered by DisplayIndex as they appear on screen rather than
        ' by their place in the collection.
        Return main.dataGridView.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.Name).ToArray()
    End Function

    Private Function GridRow(ByVal name As String) As DataGridViewRow
        ' Single fails the test when the name is missing or shown twice.
        Return Rows().Single(Function(r) CStr(r.Cells("Name").Value) = name)
    End Function

    ''' <summary>Makes the named row current, as a left click on it does.</summary>
    Private Sub SelectRow(ByVal name As String)
        main.dataGridView.CurrentCell = GridRow(name).Cells("Name")
    End Sub

    ''' <summary>Raises a grid event as the mouse does, through the grid's own On... method.</summary>
    Private Sub RaiseGrid(ByVal method As String, ByVal e As EventArgs)
        ' The protected On... method is found by reflection and invoked on the grid, so the form's
        ' own handlers run as they would for a real mouse action.
        GetType(DataGridView).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(main.dataGridView, New Object() {e})
    End Sub

    Private Sub ClickHeader(ByVal column As String)
        ' Row index -1 is the header, and the mouse arguments describe one left click.
        RaiseGrid("OnColumnHeaderMouseClick", New DataGridViewCellMouseEventArgs(main.dataGridView.Columns(column).Index, -1, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
    End Sub

    ''' <summary>Renames a list entry by typing over its cell, or deletes it when text is Nothing.</summary>
    Private Shared Sub EditEntry(ByVal f As FEditTypes, ByVal entry As String, ByVal text As String)
        Dim grid As DataGridView = f.TypesGrid
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = entry).Cells(0)
        If text Is Nothing Then
            f.Delete_Button.PerformClick()
            Return
        End If
        ' BeginEdit(True) selects the cell's text, so the new text replaces it.
        ' NotifyCurrentCellDirty marks the cell changed, so EndEdit commits the value to the bound
        ' row.
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.NotifyCurrentCellDirty(True)
        grid.EndEdit()
    End Sub

    Private Shared Function Entries(ByVal list As DataTable) As String()
        ' Ordinal order sorts by character code. ".22 LR" comes before ".223 Remington" because a
        ' space (32) is lower than "3" (51), and "." (46) puts both before "45 Auto".
        Return list.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).OrderBy(Function(v) v, StringComparer.Ordinal).ToArray()
    End Function

    Private Shared Function Item(ByVal id As Integer) As StorageDataSet.ItemRow
        Return Globals.StorageData.GetItemTable().FindByID(id)
    End Function

    Private Shared Sub ShowColumns(ByVal kind As String, ParamArray columns As String())
        For i As Integer = 0 To columns.Length - 1
            ' Column order values count up from 100, so Caliber then Model get "100" and "101".
            Globals.StorageData.GetColumnListingTable().LoadDataRow(New Object() {kind, columns(i), (100 + i).ToString()}, True)
        Next
    End Sub

    Private Shared Sub Link(ByVal itemId As Integer, ByVal linkedId As Integer, ByVal kind As String)
        ' LoadDataRow with True leaves the link unchanged, like a row loaded from saved data.
        Globals.StorageData.GetItemRelationshipTable().LoadDataRow(New Object() {itemId, linkedId, kind}, True)
    End Sub

    ''' <summary>The data set as the last save stored it.</summary>
    Private Shared Function Saved() As StorageDataSet
        Dim data As New StorageDataSet()
        ' Parses the XML held in the settings, so a test sees what the background save wrote
        ' rather than the live data set.
        DataSetXmlHelper.LoadDataSetXml(data, SettingsAccessor.GetSettings().Data)
        Return data
    End Function
#End Region

#Region "Jobs"
    <Fact>
    Public Sub CategoryButtonsShowEachKindAndTheLastOneIsRemembered()
        For Each kind As String In {"firearm", "ammunition", "accessory", "maintenance", "target"}
            TestEnvironment.AddItem(kind, "A " & kind)
        Next
        Open()
        ' The window opens on the firearm list.
        Assert.Equal({"A firearm"}, Names())
        For Each pair As Tuple(Of ToolStripButton, String) In {Tuple.Create(main.ammunitionButton, "ammunition"), Tuple.Create(main.accessoriesButton, "accessory"), Tuple.Create(main.maintenanceButton, "maintenance"), Tuple.Create(main.targetsButton, "target"), Tuple.Create(main.firearmsButton, "firearm")}
            ' Each button shows only its own kind, stores it as LastMenu and takes the highlight
            ' colour.
            pair.Item1.PerformClick()
            Assert.Equal({"A " & pair.Item2}, Names())
            Assert.Equal(pair.Item2, SettingsAccessor.GetSettings().LastMenu)
            Assert.Equal(ControlPaint.ContrastControlDark, pair.Item1.BackColor)
        Next
        ' Only the current button is highlighted: after the loop ends on firearms, the ammunition
        ' button is transparent again.
        Assert.Equal(Color.Transparent, main.ammunitionButton.BackColor)
    End Sub

    <Fact>
    Public Sub ReloadingComponentsAreOfferedOnlyWhileTheirDataIsShown()
        TestEnvironment.AddItem("components", "Primers")
        Open()
        ' The components button stays hidden until the menu item turns component data on.
        Assert.False(main.tsbComponents.Available)
        Dim narrow As Integer = main.MinimumSize.Width
        main.ShowReloadingComponentDataToolStripMenuItem.PerformClick()
        Assert.True(main.tsbComponents.Available)
        Assert.True(SettingsAccessor.GetSettings().ShowReloadingComponentData)
        ' The minimum width grows by at least the width of the button that became available.
        Assert.True(main.MinimumSize.Width >= narrow + main.tsbComponents.Width)
        main.tsbComponents.PerformClick()
        Assert.Equal({"Primers"}, Names())
        ' The menu item toggles: a second click hides the button and clears the setting.
        main.ShowReloadingComponentDataToolStripMenuItem.PerformClick()
        Assert.False(main.tsbComponents.Available)
        Assert.False(SettingsAccessor.GetSettings().ShowReloadingComponentData)
    End Sub

    <Fact>
    Public Sub EditColumnsShowsTheCheckedColumnsInTheirListOrder()
        TestEnvironment.AddItem("firearm", "Rifle", "Model", "M70", "Serial Number", "G1")
        ShowColumns("firearm", "Caliber", "Model")
        ' Both arrays are filled inside the dialog answer and checked after the dialog closes.
        Dim listed As String() = Nothing, checkedFirst As String() = Nothing
        Open()
        Assert.Equal({"Name", "Caliber", "Model"}, ShownColumns())
        driver.Answer(Of FEditColumns)(Sub(f)
                                           Dim list As CheckedListBox = f.CheckedListBox1
                                           ' Checked columns are listed first, in their stored
                                           ' order.
                                           listed = list.Items.Cast(Of String)().Take(2).ToArray()
                                           checkedFirst = list.CheckedItems.Cast(Of String)().ToArray()
                                           list.SetItemChecked(0, False)
                                           list.SetItemChecked(list.Items.IndexOf("Serial Number"), True)
                                           list.SelectedItem = "Serial Number"
                                           ' Button1 is pressed until Serial Number sits above
                                           ' Model. The loop is bounded by the item count, so it
                                           ' ends even if nothing moves.
                                           For i As Integer = 1 To list.Items.Count
                                               If list.Items.IndexOf("Serial Number") < list.Items.IndexOf("Model") Then Exit For
                                               f.Button1.PerformClick()
                                           Next
                                           list.SelectedItem = "Model"
                                           f.Button2.PerformClick()
                                           f.OK_Button.PerformClick()
                                       End Sub)
        main.editColumnsButton.PerformClick()
        Assert.Equal({"Caliber", "Model"}, listed)
        Assert.Equal({"Caliber", "Model"}, checkedFirst)
        ' Caliber was unchecked and Serial Number was checked and moved, so the grid shows the new
        ' order and the new column's value.
        Assert.Equal({"Name", "Serial Number", "Model"}, ShownColumns())
        Assert.Equal("G1", GridRow("Rifle").Cells("Serial Number").Value)
        ' The saved column rows are renumbered from 100 in list order: Serial Number gets 100 and
        ' Model gets 101.
        Dim saved = Globals.StorageData.GetColumnListingTable().Select("", Globals.StorageData.GetColumnListingTable().GetTypeColumn().ColumnName).Cast(Of StorageDataSet.ColumnListingRow)()
        Assert.Equal({"Serial Number", "Model"}, saved.Select(Function(r) r.ColumnName))
        Assert.Equal({"100", "101"}, saved.Select(Function(r) r.Order))
        driver.Answer(Of FEditColumns)(Sub(f)
                                           f.CheckedListBox1.SetItemChecked(0, False)
                                           ' Cancel discards the unchecking, so the columns stay
                                           ' as they were.
                                           f.Cancel_Button.PerformClick()
                                       End Sub)
        main.editColumnsButton.PerformClick()
        Assert.Equal({"Name", "Serial Number", "Model"}, ShownColumns())
    End Sub

    <Fact>
    Public Sub HeaderClicksSortAndTheSortIsKeptForTheKind()
        ' As text, "100" sorts before "25" and "3"; the numeric sort checked below gives 3, 25,
        ' 100.
        For Each count As String In {"100", "25", "3"}
            TestEnvironment.AddItem("firearm", "Shot " & count, "Round Count", count)
        Next
        ShowColumns("firearm", "Round Count")
        Open()
        ClickHeader("Round Count")
        Assert.Equal({"Shot 3", "Shot 25", "Shot 100"}, Names())
        Assert.Equal(SortOrder.Ascending, main.dataGridView.Columns("Round Count").HeaderCell.SortGlyphDirection)
        ' A second click on the same header reverses the order.
        ClickHeader("Round Count")
        Assert.Equal({"Shot 100", "Shot 25", "Shot 3"}, Names())
        ' The sort is stored per kind, keyed by firearm, with the direction kept as text.
        Dim setting As StorageDataSet.ColumnSortRow = Globals.StorageData.GetColumnSortTable().FindByKey("firearm")
        Assert.Equal("Round Count", setting.SortedColumn)
        Assert.Equal("Descending", setting.Direction)
        ' Leaving the kind and coming back restores both the order and the header glyph.
        main.ammunitionButton.PerformClick()
        main.firearmsButton.PerformClick()
        Assert.Equal({"Shot 100", "Shot 25", "Shot 3"}, Names())
        Assert.Equal(SortOrder.Descending, main.dataGridView.Columns("Round Count").HeaderCell.SortGlyphDirection)
    End Sub

    <Fact>
    Public Sub SearchFiltersOnEnterAndTheButtonTurnsItOff()
        TestEnvironment.AddItem("firearm", "RIFLE")
        TestEnvironment.AddItem("firearm", "Pistol", "Notes", "O'Brien's rifle")
        TestEnvironment.AddItem("firearm", "Shotgun", "Notes", "bird")
        ' This item is archived, so it stays hidden although its name matches.
        Item(TestEnvironment.AddItem("firearm", "Old rifle")).Archived = True
        TestEnvironment.AddItem("ammunition", "Rifle rounds", "Notes", "rifle")
        Globals.StorageData.AcceptChanges()
        Open()
        main.txtSearch.Text = "rifle"
        ' The search box is a tool strip host, so its inner control gets the Return key through
        ' its protected OnKeyDown, as when a user presses Enter.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(main.txtSearch.Control, New Object() {New KeyEventArgs(Keys.Return)})
        ' Matching ignores case and covers attributes such as Notes. The ammunition item is left
        ' out because only the shown kind is searched, and the archived one is hidden.
        Assert.Equal({"RIFLE", "Pistol"}, Names())
        Assert.Equal(String.Format(Global.BriteRen.My.Resources.ShowingXItemsMsg, 2), main.statusLabel3.Text)
        ' The button alternates: with a filter on, clicking it turns the filter off and clears the
        ' count message.
        main.btnSearch.PerformClick()
        Assert.Equal({"RIFLE", "Pistol", "Shotgun"}, Names())
        Assert.Equal(String.Empty, main.statusLabel3.Text)
        main.txtSearch.Text = "o'brien"
        main.btnSearch.PerformClick()
        ' The apostrophe in the search text is matched literally.
        Assert.Equal({"Pistol"}, Names())
        main.txtSearch.Text = String.Empty
        main.btnSearch.PerformClick()
        ' With empty text the button ends up off and all firearms are shown.
        Assert.Equal(Color.Transparent, main.btnSearch.BackColor)
        Assert.Equal({"RIFLE", "Pistol", "Shotgun"}, Names())
    End Sub

    <Fact>
    Public Sub ShowArchivedAddsArchivedRowsInGreyWithTheUnarchiveMenu()
        TestEnvironment.AddItem("firearm", "Kept")
        Item(TestEnvironment.AddItem("firearm", "Old")).Archived = True
        Globals.StorageData.AcceptChanges()
        Open()
        Assert.Equal({"Kept"}, Names())
        main.showArchiveButton.PerformClick()
        Assert.True(SettingsAccessor.GetSettings().ShowArchivedItems)
        Assert.Equal({"Kept", "Old"}, Names())
        ' Archived rows are grey and carry the unarchive menu; the other rows carry the archive
        ' menu.
        Assert.Equal(Color.Gray, GridRow("Old").DefaultCellStyle.ForeColor)
        Assert.Same(main.unArchiveContextMenu, GridRow("Old").ContextMenuStrip)
        Assert.Same(main.archiveContextMenu, GridRow("Kept").ContextMenuStrip)
        main.showArchiveButton.PerformClick()
        Assert.Equal({"Kept"}, Names())
    End Sub

    <Fact>
    Public Sub RowMenusArchiveAndUnarchiveAndTheChangeIsSavedInTheBackground()
        Dim id As Integer = TestEnvironment.AddItem("firearm", "Rifle")
        TestEnvironment.AddItem("firearm", "Pistol")
        Open()
        SelectRow("Rifle")
        ' The item is archived in the data set at once and leaves the grid, while the save runs on
        ' the background worker.
        main.archiveItem.PerformClick()
        Assert.True(Item(id).Archived)
        Assert.Equal({"Pistol"}, Names())
        ' Waits until the status reports the save and the worker is idle; only then does the saved
        ' XML show the change.
        TestEnvironment.WaitFor(Function() main.statusLabel3.Text = "Options have been saved" AndAlso Not main.BackgroundWorker1.IsBusy)
        Assert.True(Saved().GetItemTable().FindByID(id).Archived)
        ' The status message is still shown after 3 seconds and must then clear within the 4000
        ' passed to WaitFor.
        Threading.Thread.Sleep(3000)
        Application.DoEvents()
        Assert.Equal("Options have been saved", main.statusLabel3.Text)
        TestEnvironment.WaitFor(Function() main.statusLabel3.Text = String.Empty, 4000)

        ' Archived rows must be shown before the Rifle row can be selected again.
        main.showArchiveButton.PerformClick()
        SelectRow("Rifle")
        main.unArchiveItem.PerformClick()
        Assert.False(Item(id).Archived)
        TestEnvironment.WaitFor(Function() Not main.BackgroundWorker1.IsBusy)
        Assert.False(Saved().GetItemTable().FindByID(id).Archived)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheItemItsMaintenanceAndItsFolderOnlyWhenConfirmed()
        Dim rifle As Integer = TestEnvironment.AddItem("firearm", "Rifle", "Model", "M70")
        Dim cleaning As Integer = TestEnvironment.AddItem("maintenance", "Cleaning", "Cost", "5")
        Link(rifle, cleaning, "maintenance")
        Globals.Storage.CreateDirectory(rifle.ToString())
        Globals.Storage.WriteText(Path.Combine(rifle.ToString(), "photo.jpg"), "x")
        Open()
        SelectRow("Rifle")
        ' The first confirmation is answered with Keep, which removes nothing.
        driver.Click("Keep")
        main.deleteButton.PerformClick()
        Assert.NotNull(Item(rifle))

        ' Delete removes the rifle, its linked maintenance record with both items' attributes, the
        ' link and the rifle's photo folder.
        driver.Click("Delete")
        main.deleteButton.PerformClick()
        Assert.Empty(Names())
        Assert.Null(Item(rifle))
        Assert.Null(Item(cleaning))
        Assert.Equal(0, Globals.StorageData.GetAttributeTable().Rows.Count)
        Assert.Equal(0, Globals.StorageData.GetItemRelationshipTable().Rows.Count)
        Assert.DoesNotContain(rifle.ToString(), Globals.Storage.ListDirectories(String.Empty))
        TestEnvironment.WaitFor(Function() Not main.BackgroundWorker1.IsBusy)
        Assert.Null(Saved().GetItemTable().FindByID(rifle))
    End Sub

    <Fact>
    Public Sub EachListMenuOpensItsOwnTableOnceAndEveryListHasDefaults()
        Open()
        Dim opened As New List(Of DataTable)
        ' Goes through every list menu except the one that reloads all defaults.
        For Each menu As ToolStripMenuItem In main.editListsItem.DropDownItems.OfType(Of ToolStripMenuItem)().Where(Function(m) m IsNot main.reloadAllDefaultsItem)
            ' Two answers are offered; a menu that opened its list twice would use both.
            Using lists As New DialogDriver()
                For i As Integer = 1 To 2
                    lists.Answer(Of FEditTypes)(Sub(f)
                                                    ' The grid is bound to a DataView, whose Table
                                                    ' identifies the list being edited.
                                                    opened.Add(CType(f.TypesGrid.DataSource, DataView).Table)
                                                    f.Cancel_Button.PerformClick()
                                                End Sub)
                Next
                menu.PerformClick()
                ' Exactly one of the two answers was used, so the dialog opened once.
                Assert.Equal(1, lists.Pending)
            End Using
        Next
        Dim expected As New List(Of DataTable)
        ' The lists are the data set's 8th to 36th tables; the locations list has no menu of its own.
        For Each table As DataTable In Globals.StorageData.GetTables().Cast(Of DataTable)().Skip(7).Take(29)
            ' Every list ships with at least three default entries.
            Assert.True(table.Rows.Count >= 3, table.TableName)
            If table IsNot Globals.StorageData.GetListLocationsTable() Then expected.Add(table)
        Next
        ' The 29 lists less the locations list leave 28 menus. Comparing the distinct tables also
        ' shows that no two menus open the same list.
        Assert.Equal(28, opened.Count)
        Assert.Equal(expected.OrderBy(Function(t) t.TableName), opened.Distinct().OrderBy(Function(t) t.TableName))
    End Sub

    <Fact>
    Public Sub EditListAddsRenamesAndDeletesOnOKAndCancelDropsTheEdits()
        Dim calibers As DataTable = Globals.StorageData.GetCalibersTable()
        Dim refused As Boolean = False
        Open()
        driver.Answer(Of FEditTypes)(Sub(f)
                                         f.NewEntryBox.Text = "7mm Test"
                                         f.Add_Button.PerformClick()
                                         ' 9mm Luger is already in the list, so adding it must
                                         ' bring up a message, which a separate driver answers
                                         ' with OK.
                                         f.NewEntryBox.Text = "9mm Luger"
                                         Using duplicate As New DialogDriver()
                                             duplicate.Click("OK")
                                             f.Add_Button.PerformClick()
                                             ' The entry counts as refused only if the nested
                                             ' driver's OK answer was used.
                                             refused = duplicate.Pending = 0
                                         End Using
                                         EditEntry(f, ".45 ACP", "45 Auto")
                                         EditEntry(f, "12 Gauge", Nothing)
                                         f.OK_Button.PerformClick()
                                     End Sub)
        main.caliberListItem.PerformClick()
        Assert.True(refused, "a duplicate entry is refused with a message")
        ' Before the edits the list must have held .22 LR, .223 Remington, .308 Winchester, .45
        ' ACP, 12 Gauge and 9mm Luger; one add, one rename and one delete give this list.
        Dim kept As String() = {".22 LR", ".223 Remington", ".308 Winchester", "45 Auto", "7mm Test", "9mm Luger"}
        Assert.Equal(kept, Entries(calibers))
        ' OK accepts the changes, so the table has no pending changes left.
        Assert.Null(calibers.GetChanges())

        driver.Answer(Of FEditTypes)(Sub(f)
                                         f.NewEntryBox.Text = "Dropped"
                                         f.Add_Button.PerformClick()
                                         EditEntry(f, ".22 LR", "Renamed")
                                         EditEntry(f, "9mm Luger", Nothing)
                                         ' Cancel drops the add, the rename and the delete made in
                                         ' this dialog.
                                         f.Cancel_Button.PerformClick()
                                     End Sub)
        main.caliberListItem.PerformClick()
        Assert.Equal(kept, Entries(calibers))
    End Sub

    <Fact>
    Public Sub ReloadAllDefaultsRefillsAnEmptiedList()
        Dim people As DataTable = Globals.StorageData.GetPeopleTable()
        ' The default count is read before the table is emptied and accepted as the saved state.
        Dim defaults As Integer = people.Rows.Count
        people.Rows.Clear()
        people.AcceptChanges()
        Open()
        ' The first confirmation is declined, so the emptied list stays empty.
        driver.Click("Keep my lists")
        main.reloadAllDefaultsItem.PerformClick()
        Assert.Equal(0, people.Rows.Count)
        ' This answer matches the button text built from two resource strings joined by a line
        ' feed, with the access-key ampersand removed.
        driver.Click(CommonStrings.NewTabletTaskVerification.Replace("&", "") & vbLf & CommonStrings.NewTabletTaskVerificationSub)
        main.reloadAllDefaultsItem.PerformClick()
        Assert.Equal(0, driver.Pending)
        ' Reloading refills the list to its default count.
        Assert.Equal(defaults, people.Rows.Count)
    End Sub

    <Fact>
    Public Sub RollbackBringsBackTheDataFoundAtStart()
        TestEnvironment.AddItem("firearm", "Rifle")
        ' The data with the rifle is saved before the window starts, so it is the data found at
        ' start.
        SettingsAccessor.GetSettings().Data = DataSetXmlHelper.GetDataSetXml(Globals.StorageData)
        SettingsAccessor.GetSettings().Save()
        Open()
        SelectRow("Rifle")
        driver.Click("Delete")
        main.deleteButton.PerformClick()
        Assert.Empty(Names())
        ' The deletion is saved before the rollback.
        TestEnvironment.WaitFor(Function() Not main.BackgroundWorker1.IsBusy)
        ' The rollback confirmation is answered with a button text taken from the program's
        ' resources.
        driver.Click(ResourceStrings.aap(618669251))
        main.rollbackChangesItem.PerformClick()
        Assert.Equal({"Rifle"}, Names())
    End Sub

    <Fact>
    Public Sub ClearDataEmptiesTheStoreAndClosesTheWindow()
        Dim id As Integer = TestEnvironment.AddItem("firearm", "Rifle", "Model", "M70")
        Globals.Storage.CreateDirectory(id.ToString())
        Globals.Storage.WriteText(Path.Combine(id.ToString(), "photo.jpg"), "x")
        Open()
        ' Two confirmations are answered in turn, first Clear all data and then OK; Click returns
        ' the driver, so the calls chain.
        driver.Click("Clear all data").Click("OK")
        main.clearDataItem.PerformClick()
        Assert.Equal(0, driver.Pending)
        ' Clearing closes and unloads the main window.
        Assert.False(main.Visible)
        Assert.False(main.IsLoaded)
        Assert.Empty(Globals.Storage.ListDirectories(String.Empty))
        Assert.Equal(0, Saved().GetItemTable().Rows.Count)
        ' After clearing, the backup copy of the data in the settings equals the cleared data.
        Assert.Equal(SettingsAccessor.GetSettings().Data, SettingsAccessor.GetSettings().BackupData)
    End Sub

    <Fact>
    Public Sub AutomaticBackupsAskForAFolderAndCancelLeavesThemOff()
        ' A fixed folder under the temp path, set as the last backup location.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "main-window-backups")
        Directory.CreateDirectory(folder)
        SettingsAccessor.GetSettings().LastBackupLocation = folder
        Open()
        ' Cancel in the dialog that turning backups on opens leaves the item unchecked and the
        ' setting off.
        driver.Click("Cancel")
        main.AutomaticBackupsToolStripMenuItem.PerformClick()
        Assert.False(main.AutomaticBackupsToolStripMenuItem.Checked)
        Assert.False(SettingsAccessor.GetSettings().AutoBackup)
        ' OK turns backups on and keeps the folder as the backup location.
        driver.Click("OK")
        main.AutomaticBackupsToolStripMenuItem.PerformClick()
        Assert.Equal(0, driver.Pending)
        Assert.True(main.AutomaticBackupsToolStripMenuItem.Checked)
        Assert.True(SettingsAccessor.GetSettings().AutoBackup)
        Assert.Equal(folder, SettingsAccessor.GetSettings().LastBackupLocation)
        ' A third click turns backups off again.
        main.AutomaticBackupsToolStripMenuItem.PerformClick()
        Assert.False(SettingsAccessor.GetSettings().AutoBackup)
    End Sub

    <Fact>
    Public Sub LayoutAndLastKindAreKeptForTheNextStart()
        TestEnvironment.AddItem("ammunition", "Ball")
        Open()
        main.ammunitionButton.PerformClick()
        ' The bounds and the shown kind are changed, then the window closes and a new one opens.
        main.Bounds = New Rectangle(30, 40, 1100, 700)
        main.Close()
        Open()
        ' The new window starts with the same bounds, on ammunition, with its button highlighted.
        Assert.Equal(New Rectangle(30, 40, 1100, 700), main.Bounds)
        Assert.Equal({"Ball"}, Names())
        Assert.Equal(ControlPaint.ContrastControlDark, main.ammunitionButton.BackColor)
    End Sub

    <Fact>
    Public Sub DoubleClickOpensTheRowsItemInItsEditor()
        TestEnvironment.AddItem("firearm", "Rifle")
        Dim pistol As Integer = TestEnvironment.AddItem("firearm", "Pistol")
        Open()
        Dim shown As Integer = 0
        ' The editor opened by the double click records its id and closes without saving.
        driver.Answer(Of FFirearm)(Sub(f)
                                       shown = f.Id
                                       TestEnvironment.Click(f, "Discard and Close")
                                   End Sub)
        SelectRow("Pistol")
        ' Cell arguments are the column index then the row index, pointing at the Pistol row's
        ' name cell.
        RaiseGrid("OnCellDoubleClick", New DataGridViewCellEventArgs(main.dataGridView.Columns("Name").Index, GridRow("Pistol").Index))
        Assert.Equal(pistol, shown)
        ' The double-clicked row stays selected after the editor closes.
        Assert.Same(GridRow("Pistol"), main.dataGridView.SelectedRows(0))
    End Sub

    <Fact>
    Public Sub RightClickSelectsTheRowUnderThePointerAndItsMenu()
        TestEnvironment.AddItem("firearm", "Rifle")
        Item(TestEnvironment.AddItem("firearm", "Pistol")).Archived = True
        SettingsAccessor.GetSettings().ShowArchivedItems = True
        Open()
        SelectRow("Rifle")
        ' False asks for the whole cell rectangle, not only its visible part. Two pixels in puts
        ' the pointer inside the Pistol cell.
        Dim cell As Rectangle = main.dataGridView.GetCellDisplayRectangle(main.dataGridView.Columns("Name").Index, GridRow("Pistol").Index, False)
        RaiseGrid("OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, cell.X + 2, cell.Y + 2, 0))
        Assert.Same(GridRow("Pistol"), main.dataGridView.CurrentRow)
        Assert.True(GridRow("Pistol").Selected)
        ' The grid's menu becomes the row's own, so the archived Pistol row brings the unarchive
        ' menu.
        Assert.Same(main.unArchiveContextMenu, main.dataGridView.ContextMenuStrip)
    End Sub

    <Fact>
    Public Sub UnlicensedAddStopsAtThreeItems()
        TestEnvironment.AddItem("firearm", "Rifle")
        TestEnvironment.AddItem("firearm", "Pistol")
        Open()
        ' The answer fills in a name and saves, which brings the count to three.
        driver.Answer(Of FFirearm)(Sub(f)
                                       f.txtName.Text = "Shotgun"
                                       TestEnvironment.Click(f, "Save and Close")
                                   End Sub)
        main.addButton.PerformClick()
        Assert.Equal({"Rifle", "Pistol", "Shotgun"}, Names())
        ' The new item is selected in the grid after saving.
        Assert.Same(GridRow("Shotgun"), main.dataGridView.SelectedRows(0))
        ' Waits for the save from the first add before trying again.
        TestEnvironment.WaitFor(Function() Not main.BackgroundWorker1.IsBusy)
        ' A fourth add is refused with a message answered by Close, and no editor opens.
        driver.Click("Close")
        main.addButton.PerformClick()
        Assert.Equal(0, driver.Pending)
        ' Three forms in all: the password prompt, the firearm editor and the refusal message.
        Assert.Equal(3, driver.Seen.Count)
        Assert.StartsWith("Form: " & ResourceStrings.GetString(618674514), driver.Seen.Last())
        Assert.Equal(3, Globals.StorageData.GetItemTable().Rows.Count)
    End Sub
#End Region

#Region "Rules"
    <Fact>
    Public Sub SortKeysCompareNumbersAsNumbersTextWithoutCaseAndTiesByID()
        ' Chr(254) separates a key's sort value from the id that follows it.
        Dim s As Char = Chr(254)
        Dim keys As New List(Of String) From {"b" & s & "4", "10" & s & "2", "9" & s & "12", "B" & s & "1", s & "5", "9" & s & "3"}
        keys.Sort(New SortKeyComparer())
        ' An empty value sorts first and numbers come before text. Numbers compare by value, so 9
        ' precedes 10. Ties break on the id as a number, so id 3 precedes 12. Text ignores case,
        ' so B and b tie and their ids 1 and 4 decide.
        Assert.Equal({s & "5", "9" & s & "3", "9" & s & "12", "10" & s & "2", "B" & s & "1", "b" & s & "4"}, keys)
    End Sub

    <Fact>
    Public Sub DateColumnsSortByDateAndMissingDatesFirst()
        For Each day As String In {"2024-03-01", "2023-12-25", "2024-10-05", ""}
            ' The last item gets an empty date.
            TestEnvironment.AddItem("maintenance", "On " & day, "Date", day)
        Next
        ShowColumns("maintenance", "Date")
        Open()
        main.maintenanceButton.PerformClick()
        ' The Date column is given the DateTime type.
        Assert.Equal(GetType(DateTime), main.dataGridView.Columns("Date").ValueType)
        ClickHeader("Date")
        ' Ascending order puts the missing date first, then 2023-12-25 before the two 2024 dates.
        Assert.Equal({"On ", "On 2023-12-25", "On 2024-03-01", "On 2024-10-05"}, Names())
    End Sub

    <Fact>
    Public Sub DeleteLeavesOtherItemsMaintenanceAndSurvivesStaleLinks()
        Dim rifle As Integer = TestEnvironment.AddItem("firearm", "Rifle")
        Dim pistol As Integer = TestEnvironment.AddItem("firearm", "Pistol")
        Dim oiling As Integer = TestEnvironment.AddItem("maintenance", "Oiling")
        Dim repair As Integer = TestEnvironment.AddItem("maintenance", "Repair")
        ' Each firearm links to its own maintenance record.
        Link(rifle, oiling, "maintenance")
        Link(pistol, repair, "maintenance")
        Open()
        ' The maintenance record goes first, leaving the rifle's link to it behind.
        main.maintenanceButton.PerformClick()
        SelectRow("Oiling")
        driver.Click("Delete")
        main.deleteButton.PerformClick()
        ' The deletion's save finishes before the next deletion starts.
        TestEnvironment.WaitFor(Function() Not main.BackgroundWorker1.IsBusy)
        main.firearmsButton.PerformClick()
        SelectRow("Rifle")
        driver.Click("Delete")
        main.deleteButton.PerformClick()
        ' Deleting the rifle still works with its stale link, and the pistol, its repair record
        ' and its link are untouched.
        Assert.Equal({"Pistol"}, Names())
        Assert.NotNull(Item(repair))
        Assert.Equal({pistol}, Globals.StorageData.GetItemRelationshipTable().Rows.Cast(Of StorageDataSet.ItemRelationshipRow)().Select(Function(r) r.ID))
    End Sub
#End Region
End Class
