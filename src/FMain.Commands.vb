' Handles the main form's menu and toolbar commands: changing passwords, restoring from backup,
' wiping all data, showing about and help, editing lookup lists, switching which item kind the
' grid shows, and opening, deleting, archiving, duplicating, exporting and reporting on items.
' CurrentTable is the shared state that picks the item kind, and the grid's "DB ID" and "Name"
' cells link a selected row to its rows in Globals.StorageData. Commands that change items follow
' the same order: change the dataset, call AcceptChanges, call StartBackgroundSave, then
' LoadItemGrid so the grid shows the new state. With Option Compare Text, a string comparison with
' = or <> ignores case, so an ItemType of "Maintenance" still equals "maintenance".
Option Compare Text

Imports System.Globalization
Imports System.Text
Imports PSTaskDialog

Partial Public Class FMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the text in the third status label and starts _clearSearchTimer. Text that begins with
    ''' "Error" is also shown in a message box. StartsWith is a .NET call, so Option Compare Text
    ''' does not apply to it and the check is case-sensitive.
    ''' </summary>
    Public Function SaveMessage(ByVal text As String) As DialogResult
        statusLabel3.Text = text
        If text.StartsWith("Error") Then MsgBox(text)

        _clearSearchTimer.Start()
    End Function

    ''' <summary>
    ''' Shows one FPassword dialog up to three times, changing its step before each showing: Temp,
    ''' then Data, then GunBrokerReporting. Cancel on either of the first two steps ends the
    ''' sequence. The result of the third step is not checked, and SetOldRequired(True) applies to
    ''' all three.
    ''' </summary>
    Private Sub ConfigurePassword(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles changePasswordItem.Click
        Using setpassword As New FPassword
            setpassword.SetOldRequired(True)
            setpassword.SetStep(FPassword.PasswordStep.Temp)
            If setpassword.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
            setpassword.SetStep(FPassword.PasswordStep.Data)
            If setpassword.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
            setpassword.SetStep(FPassword.PasswordStep.GunBrokerReporting)
            setpassword.ShowDialog()
        End Using
    End Sub

    Private Sub RestoreBackup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles restoreDataItem.Click
        ' ShowCommandBox returns the index of the chosen command, so 0 means the first entry,
        ' "&Restore from Backup". Any other choice, or closing the box, does nothing.
        If cTaskDialog.ShowCommandBox(Me, My.Application.Info.ProductName, "Restore from Backup?", CommonStrings.RestoreHelp, Nothing, Nothing, Nothing, "&Restore from Backup;Cancel", False, eSysIcons.Warning, eSysIcons.Shield, 1) = 0 Then
            Using fbr As New FBackupRestore
                fbr.Action = FBackupRestore.BackupRestoreAction.Restore
                If fbr.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    ' After a successful restore, IsLoaded is cleared before the main form closes.
                    IsLoaded = False
                    Me.Close()
                End If
            End Using
        End If
    End Sub

    Private Sub ResetAllData(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearDataItem.Click
        ' The confirmation uses the same pattern as restore: only command index 0 goes on to the
        ' wipe.
        If cTaskDialog.ShowCommandBox(Me, My.Application.Info.ProductName, CommonStrings.ClearAllItemsCaption, CommonStrings.ClearAllItemsContent, Nothing, Nothing, Nothing, CommonStrings.ClearAllItemsCommand, False, eSysIcons.Warning, eSysIcons.Shield, 1) = 0 Then
            Globals.StorageData.Clear()
            ' The emptied dataset is serialized into settings Data and copied into BackupData, so
            ' both hold the empty state. The settings are saved before any stored files are
            ' removed.
            SettingsAccessor.GetSettings().Data = DataSetXmlHelper.GetDataSetXml(Globals.StorageData)
            SettingsAccessor.GetSettings().BackupData = SettingsAccessor.GetSettings().Data
            SettingsAccessor.GetSettings().Save()
            IsLoaded = False
            ' Every top-level directory returned by the storage for the empty path is deleted
            ' recursively, which removes the files of all items.
            For Each section As String In Globals.Storage.ListDirectories(String.Empty)
                Globals.Storage.DeleteDirectoryRecursive(section)
            Next

            cTaskDialog.MessageBox(Me, My.Application.Info.ProductName, CommonStrings.ClearAllItemsTitle, CommonStrings.ClearAllItemsText, eTaskDialogButtons.OK, eSysIcons.Information)

            Me.Close()
        End If
    End Sub

    Private Sub ShowAbout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aboutItem.Click
        ' Holding Shift while choosing About opens the storage root in Explorer instead of the
        ' about box. This only happens when the storage is an IsolatedFileStore; for any other
        ' storage kind, Shift+About does nothing.
        If My.Computer.Keyboard.ShiftKeyDown Then
            If TypeOf Globals.Storage Is IsolatedFileStore Then
                Process.Start("explorer", DirectCast(Globals.Storage, IsolatedFileStore).GetRootDirectory())
            End If
        Else
            Using form As New FAboutBox
                form.ShowDialog()
            End Using
        End If
    End Sub

    Private Sub ShowHelp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpItem.Click
        ' The menu item and the form's HelpRequested event (F1) show the same main help topic.
        BriteRenApp.ShowHelp(Me, CommonStrings.MainHelp)
    End Sub

    Private Sub HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        BriteRenApp.ShowHelp(Me, CommonStrings.MainHelp)
    End Sub

    ''' <summary>
    ''' The list handlers from EditStatusTypes to EditMiscReloadingManufacturers differ only in
    ''' which lookup table they pass to the same editor.
    ''' </summary>
    Private Sub EditStatusTypes(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusTypesToolStripMenuItem.Click
        Using edittypes As New FEditTypes
            edittypes.SetTypesTable(Globals.StorageData.GetStatusTypesTable())
            edittypes.ShowDialog()
        End Using
    End Sub

    Private Sub EditSightTypes(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sightListItem.Click
        Using edittypes As New FEditTypes
            edittypes.SetTypesTable(Globals.StorageData.GetSightTypesTable())
            edittypes.ShowDialog()
        End Using
    End Sub

    Private Sub EditFinishTypes(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles finishListItem.Click
        Using edittypes As New FEditTypes
            edittypes.SetTypesTable(Globals.StorageData.GetFinishTypesTable())
            edittypes.ShowDialog()
        End Using
    End Sub

    Private Sub EditConditions(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles conditionListItem.Click
        Using edittypes As New FEditTypes
            edittypes.SetTypesTable(Globals.StorageData.GetConditionsTable())
            edittypes.ShowDialog()
        End Using
    End Sub

    Private Sub EditAmmunitionManufacturers(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ammunitionManufacturersItem.Click
        Using edittypes As New FEditTypes
            edittypes.SetTypesTable(Globals.StorageData.GetListAmmunitionManufacturersTable())
            edittypes.ShowDialog()
        End Using
    End Sub

    Private Sub EditAccessoryManufacturers(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles accessoryManufacturersItem.Click
        Using edittypes As New FEditTypes
            edittypes.SetTypesTable(Globals.StorageData.GetAccessoryManufacturersTable())
            edittypes.ShowDialog()
        End Using
    End Sub

    Private Sub EditAmmunitionTypes(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ammunitionTypesItem.Click
        Using edittypes As New FEditTypes
            edittypes.SetTypesTable(Globals.StorageData.GetAmmunitionTypesTable())
            edittypes.ShowDialog()
        End Using
    End Sub

    Private Sub EditTargetTypes(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles targetTypesItem.Click
        Using edittypes As New FEditTypes
            edittypes.SetTypesTable(Globals.StorageData.GetListTargetTypesTable())
            edittypes.ShowDialog()
        End Using
    End Sub

    Private Sub EditCaseTypes(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles caseTypeItem.Click
        Using edittypes As New FEditTypes
            edittypes.SetTypesTable(Globals.StorageData.GetListCaseTypesTable())
            edittypes.ShowDialog()
        End Using
    End Sub

    Private Sub EditPrimerTypes(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrimerListToolStripMenuItem.Click
        Using edittypes As New FEditTypes
            edittypes.SetTypesTable(Globals.StorageData.GetListPrimerTypesTable())
            edittypes.ShowDialog()
        End Using
    End Sub

    Private Sub EditBrassManufacturers(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrassToolStripMenuItem.Click
        Using edittypes As New FEditTypes
            edittypes.SetTypesTable(Globals.StorageData.GetListBrassManufacturersTable())
            edittypes.ShowDialog()
        End Using
    End Sub

    Private Sub EditMiscReloadingManufacturers(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiscComponentToolStripMenuItem.Click
        Using edittypes As New FEditTypes
            edittypes.SetTypesTable(Globals.StorageData.GetListMiscReloadingManufacturersTable())
            edittypes.ShowDialog()
        End Using
    End Sub

    Private Sub RunMaintenanceTask(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reloadAllDefaultsItem.Click
        ' The commands argument is three resource strings joined by line feeds. As with the other
        ' boxes, only index 0 leads to DataTableLoader.ResetTables.
        If cTaskDialog.ShowCommandBox(Me, My.Application.Info.ProductName, CommonStrings.NewTabletTaskCaption, CommonStrings.NewTabletTaskContent, Nothing, Nothing, Nothing, CommonStrings.NewTabletTaskVerification & vbLf & CommonStrings.NewTabletTaskVerificationSub & vbLf & CommonStrings.NewTabletTaskButtons, False, eSysIcons.Warning, eSysIcons.Shield, 1) = 0 Then
            DataTableLoader.ResetTables()
        End If
    End Sub

    Private Sub SetAccessoryView(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles accessoriesButton.Click
        ' The five view handlers reload the grid only when the kind actually changes. Clicking the
        ' button for the kind already shown does nothing.
        If CurrentTable <> Globals.tabletype.accessory Then
            CurrentTable = Globals.tabletype.accessory
            LoadItemGrid()
        End If
    End Sub

    Private Sub SetFirearmView(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles firearmsButton.Click
        If CurrentTable <> Globals.tabletype.firearm Then
            CurrentTable = Globals.tabletype.firearm
            LoadItemGrid()
        End If
    End Sub

    Private Sub SetMaintenanceView(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maintenanceButton.Click
        If CurrentTable <> Globals.tabletype.maintenance Then
            CurrentTable = Globals.tabletype.maintenance
            LoadItemGrid()
        End If
    End Sub

    Private Sub SetTargetView(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles targetsButton.Click
        If CurrentTable <> Globals.tabletype.target Then
            CurrentTable = Globals.tabletype.target
            LoadItemGrid()
        End If
    End Sub

    Private Sub SetComponentsView(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbComponents.Click
        If CurrentTable <> Globals.tabletype.components Then
            CurrentTable = Globals.tabletype.components
            LoadItemGrid()
        End If
    End Sub

    Private Sub ReloadItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editButton.Click
        ' The edit button passes neither a sender nor event args on to OpenSelectedItem.
        OpenSelectedItem(Nothing, Nothing)
    End Sub

    Private Sub DeleteSelectedItem(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteButton.Click
        ' Delete needs a current row, because it reads that row's "Name" for the caption and its
        ' "DB ID" to find the item.
        If dataGridView.CurrentRow Is Nothing Then Exit Sub
        If cTaskDialog.ShowCommandBox(Me, My.Application.Info.ProductName, String.Format(CultureInfo.CurrentCulture, CommonStrings.DeleteDataRowTaskCaptionTemp, dataGridView.CurrentRow.Cells("Name").Value.ToString), CommonStrings.DeleteDataRowTaskContent, Nothing, Nothing, Nothing, CommonStrings.DeleteDataRowTaskVerificationSimple, False, eSysIcons.Warning, eSysIcons.Shield, 1) = 0 Then
            Dim id As Integer = CInt(dataGridView.CurrentRow.Cells("DB ID").Value)
            ' The filter is built from the id, for example id 42 gives "ItemId=42".
            ' DataTable.Select returns an array of rows, so deleting rows inside the loop does not
            ' change what the loop walks over.
            For Each row As StorageDataSet.ItemRelationshipRow In Globals.StorageData.GetItemRelationshipTable().Select("ItemId=" & id)
                ' A linked item deleted earlier leaves its link row behind: only the link goes then.
                Dim linked As StorageDataSet.ItemRow = Globals.StorageData.GetItemTable().FindByID(row.ChildID)
                ' Only a linked child whose ItemType is maintenance is deleted together with its
                ' attributes. A linked child of any other kind keeps its item row, and only the
                ' link row below is removed.
                If linked IsNot Nothing AndAlso linked.ItemType = Globals.tabletype.maintenance.ToString Then
                    ' CurrentItemCondition is a format string filled with the child's id to select
                    ' that item's attribute rows.
                    For Each child As StorageDataSet.AttributeRow In Globals.StorageData.GetAttributeTable().Select(String.Format(CultureInfo.CurrentCulture, CurrentItemCondition, row.ChildID))
                        child.Delete()
                    Next
                    linked.Delete()
                End If
                row.Delete()
            Next

            For Each child As StorageDataSet.AttributeRow In Globals.StorageData.GetAttributeTable().Select(String.Format(CultureInfo.CurrentCulture, CurrentItemCondition, id))
                child.Delete()
            Next

            ' The item's own attributes go first, then its item row.
            Globals.StorageData.GetItemTable().FindByID(id).Delete()

            ' AcceptChanges removes the rows marked as deleted from the tables and commits the
            ' deletion in memory before the background save starts.
            Globals.StorageData.AcceptChanges()

            ' Each item has a storage directory named after its id in current-culture digits, and
            ' that directory is removed with the item.
            Globals.Storage.DeleteDirectoryRecursive(id.ToString(CultureInfo.CurrentCulture))

            StartBackgroundSave()
            LoadItemGrid()
        End If
    End Sub

    Private Sub EditColumns(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editColumnsButton.Click
        Using edit As New FEditColumns
            edit.SetTableKind(CurrentTable)
            edit.ShowDialog()
        End Using
        ' The grid is reloaded whatever the dialog returned, so any column changes show at once.
        LoadItemGrid()
    End Sub

    Private Sub ToggleArchivedImage(ByVal sender As Object, ByVal e As EventArgs) Handles showArchiveButton.Click
        ' Flips ShowArchivedItems. While archived items are shown, the button shows the return
        ' image; otherwise it shows the blue state image.
        If Not SettingsAccessor.GetSettings().ShowArchivedItems Then
            showArchiveButton.Image = ImageResources.GetReturn32x32Bitmap()
            SettingsAccessor.GetSettings().ShowArchivedItems = True
        Else
            showArchiveButton.Image = ImageResources.GetStateBlueBitmap()
            SettingsAccessor.GetSettings().ShowArchivedItems = False
        End If

        LoadItemGrid()
    End Sub

    ''' <summary>
    ''' Three controls share this handler, and each one flips the current item's Archived flag.
    ''' Archive and unarchive run the same code. CBool(IIf(x, False, True)) gives the same result as
    ''' Not x.
    ''' </summary>
    Private Sub ToggleArchived(ByVal sender As Object, ByVal e As EventArgs) Handles archiveButton.Click, archiveItem.Click, unArchiveItem.Click
        If dataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim id As Integer = CInt(dataGridView.CurrentRow.Cells("DB ID").Value)
        ' FindByID is called twice: once to read the flag and once to set it on the same row.
        Globals.StorageData.GetItemTable().FindByID(id).Archived = CBool(IIf(Globals.StorageData.GetItemTable().FindByID(id).Archived, False, True))
        Globals.StorageData.AcceptChanges()
        StartBackgroundSave()
        LoadItemGrid()
    End Sub

    ''' <summary>
    ''' Export columns are the visible grid columns. Values come from the attribute table, looked up
    ''' by item id, current kind and column name, not from the grid cells. The one exception is
    ''' Name, which is copied from the grid. A missing attribute leaves the cell empty.
    ''' </summary>
    Private Sub ExportToFile(ByVal sender As Object, ByVal e As EventArgs) Handles CSVForSpreadsheetsBelowColumnsOnlyToolStripMenuItem.Click
        Dim export As SaveFileDialog = saveFileDialog
        ' The dialog opens in the last folder used for an export.
        export.InitialDirectory = SettingsAccessor.GetSettings().LastExportLocation
        export.AddExtension = True
        export.DefaultExt = ".csv"
        ' The default file name comes from the enum member name, for example firearm gives
        ' "firearm.csv".
        export.FileName = CurrentTable.ToString & ".csv"
        export.Filter = CommonStrings.ExportFilter

        If export.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        ' The folder is remembered only after the user confirms with OK.
        SettingsAccessor.GetSettings().LastExportLocation = System.IO.Path.GetDirectoryName(export.FileName)

        Using dt As New DataTable
            ' Setting the table's locale to the current culture keeps it in line with the
            ' culture-based formatting used elsewhere in this form.
            dt.Locale = CultureInfo.CurrentCulture
            Dim columns As New List(Of String)
            For Each column As DataGridViewColumn In dataGridView.Columns
                If column.Visible Then
                    dt.Columns.Add(column.Name)
                    columns.Add(column.Name)
                End If
            Next
            For Each row As DataGridViewRow In dataGridView.Rows
                Dim nr As DataRow = dt.NewRow()
                ' Name comes from the grid cell. The field loop below can still overwrite it if an
                ' attribute named "Name" exists for the item.
                nr.Item("Name") = row.Cells("Name").Value
                For Each field As String In columns
                    ' FindAttributeRow looks up the attribute by item id, current kind name and
                    ' column name. When there is no match, it returns Nothing and the cell stays
                    ' DBNull.
                    Dim value As StorageDataSet.AttributeRow = Globals.StorageData.GetAttributeTable().FindAttributeRow(CInt(row.Cells("DB ID").Value), CurrentTable.ToString, field)
                    If value IsNot Nothing Then
                        nr.Item(field) = value.Value
                    End If
                Next
                dt.Rows.Add(nr)
            Next

            Dim csv As New CsvWriter
            csv.SetIncludeHeader(True)
            ' Append is False, so an existing file is overwritten. Encoding.Default is the
            ' system's default code page on .NET Framework, not UTF-8.
            My.Computer.FileSystem.WriteAllText(export.FileName, csv.WriteTable(dt), False, Encoding.Default)

            cTaskDialog.MessageBox(Me, My.Application.Info.ProductName, CommonStrings.ExportCompleteTaskCaption, CommonStrings.ExportCompleteTaskContent, eTaskDialogButtons.OK, eSysIcons.Information)
        End Using
        ' This only clears the local variable. The form's saveFileDialog stays in place and is
        ' reused on the next export.
        export = Nothing
    End Sub

    Private Sub ShowReport(ByVal sender As Object, ByVal e As EventArgs) Handles HTMLReportToolStripMenuItem.Click
        ' dt is created outside the Try so that the Finally block can always dispose it, even if
        ' building the report or showing it throws.
        Dim dt As New DataTable
        Try
            dt.Locale = CultureInfo.CurrentCulture
            Dim columns As New List(Of String)

            ' Unlike the CSV export, the report columns are not taken from the grid. They are Name
            ' plus the fields that the editor form for the current kind has controls for.
            dt.Columns.Add("Name")

            Dim form As Form = Nothing
            ' Each of the six kinds gets a new instance of its editor form. The form is never
            ' shown; it is only used to read the Tags of its controls.
            Select Case CurrentTable
                Case Globals.tabletype.accessory
                    form = New FAccessory
                Case Globals.tabletype.ammunition
                    form = New FAmmunition
                Case Globals.tabletype.firearm
                    form = New FFirearm
                Case Globals.tabletype.maintenance
                    form = New FMaintenance
                Case Globals.tabletype.target
                    form = New FTarget
                Case Globals.tabletype.components
                    form = New FComponents
            End Select
            ' GetNextControl with forward set to True walks the form's controls in tab order,
            ' nested controls included. The report columns therefore follow the editor's tab
            ' order.
            Dim c As Control = form.GetNextControl(Me, True)

            While c IsNot Nothing
                ' Only a control whose Tag names a field defined for this kind becomes a column.
                ' Tags must be unique and must not be "Name", because DataTable.Columns.Add
                ' throws on a repeated name.
                If c.Tag IsNot Nothing AndAlso Not String.IsNullOrEmpty(c.Tag.ToString) Then
                    ' FindByKeys looks up the attribute type by kind name and Tag. Tags that are
                    ' not defined for this kind, such as layout controls that have tags, are left
                    ' out.
                    If Globals.StorageData.GetAttributeTypeTable().FindByKeys(CurrentTable.ToString, c.Tag.ToString) IsNot Nothing Then
                        dt.Columns.Add(c.Tag.ToString)
                        columns.Add(c.Tag.ToString)
                    End If
                End If
                c = form.GetNextControl(c, True)
            End While
            ' The editor form is disposed as soon as the column list is built, before any row data
            ' is read.
            form.Dispose()

            ' Rows are filled the same way as in the CSV export, using item id, kind and field. A
            ' missing attribute leaves the cell empty.
            For Each row As DataGridViewRow In dataGridView.Rows
                Dim nr As DataRow = dt.NewRow
                nr.Item("Name") = row.Cells("Name").Value
                For Each field As String In columns
                    Dim ar As StorageDataSet.AttributeRow = Globals.StorageData.GetAttributeTable().FindAttributeRow(CInt(row.Cells("DB ID").Value), CurrentTable.ToString, field)
                    If ar IsNot Nothing Then nr.Item(field) = ar.Value
                Next
                dt.Rows.Add(nr)
            Next

            Using report As New FReport
                report.ReportDataTable = dt

                ' ProperCase capitalizes the kind name for display, for example "firearm" becomes
                ' "Firearm".
                report.ItemType = StrConv(CurrentTable.ToString, VbStrConv.ProperCase)
                report.ShowDialog()
            End Using

        Finally
            dt.Dispose()
        End Try
    End Sub

    Private Sub OnReloadRequested(ByVal sender As Object, ByVal e As EventArgs) Handles editItem.Click, viewEditItem.Click
        ' Edit and view/edit pass their sender on to OpenSelectedItem, unlike the toolbar edit
        ' button.
        OpenSelectedItem(sender, Nothing)
    End Sub

    Private Sub OnDeleteRequested(ByVal sender As Object, ByVal e As EventArgs) Handles deleteItem.Click, deleteItem2.Click
        ' Both delete menu items go through the same confirmation and cascade as the toolbar
        ' delete.
        DeleteSelectedItem(sender, e)
    End Sub

    Private Sub DuplicateSelectedItem(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles duplicateItem.Click, duplicateItem1.Click
        If dataGridView.CurrentRow Is Nothing Then Exit Sub
        ' r starts as Cancel, so a kind that matches none of the six cases saves nothing. The grid
        ' is still reloaded.
        Dim r As DialogResult = DialogResult.Cancel
        Select Case CurrentTable
            Case Globals.tabletype.accessory
                Using f As New FAccessory
                    ' Each case opens the editor for its kind on the current row's id with
                    ' Duplicate set. The Using block disposes the editor after it closes.
                    f.Id = CInt(dataGridView.CurrentRow.Cells("DB ID").Value)
                    f.Duplicate = True
                    r = f.ShowDialog
                End Using
            Case Globals.tabletype.ammunition
                Using f As New FAmmunition
                    f.Id = CInt(dataGridView.CurrentRow.Cells("DB ID").Value)
                    f.Duplicate = True
                    r = f.ShowDialog
                End Using
            Case Globals.tabletype.firearm
                Using f As New FFirearm
                    f.Id = CInt(dataGridView.CurrentRow.Cells("DB ID").Value)
                    f.Duplicate = True
                    r = f.ShowDialog
                End Using
            Case Globals.tabletype.maintenance
                Using f As New FMaintenance
                    f.Id = CInt(dataGridView.CurrentRow.Cells("DB ID").Value)
                    f.Duplicate = True
                    r = f.ShowDialog
                End Using
            Case Globals.tabletype.target
                Using f As New FTarget
                    f.Id = CInt(dataGridView.CurrentRow.Cells("DB ID").Value)
                    f.Duplicate = True
                    r = f.ShowDialog
                End Using
            Case Globals.tabletype.components
                Using f As New FComponents
                    f.Id = CInt(dataGridView.CurrentRow.Cells("DB ID").Value)
                    f.Duplicate = True
                    r = f.ShowDialog
                End Using
        End Select
        ' Only OK from the editor starts a background save. The grid is reloaded in every case, so
        ' it always reflects the current dataset.
        If r = System.Windows.Forms.DialogResult.OK Then
            StartBackgroundSave()
        End If
        LoadItemGrid()
    End Sub

End Class
