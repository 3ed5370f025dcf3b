' Handles the utility, data, print and help menu items of the main form. Most items open a modal
' FEditTypes dialog bound to one table from Globals.StorageData, and the dialog is disposed once
' it closes. Other handlers do four things: restore the shared dataset from the copy kept in
' My.Settings.BackupData and redraw the grid; send the current dataGridView to a DataGridPrinter
' for preview or printing; open the website; or compare a version read from the website with the
' running version. Errors from opening the browser or downloading are caught and shown in a task
' dialog.
Imports System.Drawing.Printing
Imports System.Globalization

Partial Class FMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that the Handles clauses on the procedures below can wire up their
    ''' Click events.
    ''' </summary>
    Friend WithEvents finishListItem As ToolStripMenuItem
    Friend WithEvents conditionListItem As ToolStripMenuItem
    Friend WithEvents storageLocationsItem As ToolStripMenuItem
    Friend WithEvents saveFileDialog As SaveFileDialog
    Friend WithEvents dataItem As ToolStripMenuItem
    Friend WithEvents backupDataItem As ToolStripMenuItem
    Friend WithEvents restoreDataItem As ToolStripMenuItem
    Friend WithEvents clearDataItem As ToolStripMenuItem
    Friend WithEvents rollbackChangesItem As ToolStripMenuItem
    Friend WithEvents printDropDown As ToolStripDropDownButton
    Friend WithEvents previewItem As ToolStripMenuItem
    Friend WithEvents printItem As ToolStripMenuItem
    Friend WithEvents aboutItem As ToolStripMenuItem
    Friend WithEvents maintenanceTypesItem As ToolStripMenuItem
    Friend WithEvents helpItem As ToolStripMenuItem
    Friend WithEvents peopleItem As ToolStripMenuItem
    Friend WithEvents visitWebsiteItem As ToolStripMenuItem
    Friend WithEvents archiveContextMenu As ContextMenuStrip
    Friend WithEvents editItem As ToolStripMenuItem
    Friend WithEvents deleteItem As ToolStripMenuItem
    Friend WithEvents archiveItem As ToolStripMenuItem
    Friend WithEvents unArchiveContextMenu As ContextMenuStrip
    Friend WithEvents viewEditItem As ToolStripMenuItem
    Friend WithEvents unArchiveItem As ToolStripMenuItem
    Friend WithEvents deleteItem2 As ToolStripMenuItem
    Friend WithEvents duplicateItem As ToolStripMenuItem
    Friend WithEvents duplicateItem1 As ToolStripMenuItem
    Friend WithEvents directionsItem As ToolStripMenuItem
    Friend WithEvents lightConditionsItem As ToolStripMenuItem
    Friend WithEvents targetTypesItem As ToolStripMenuItem
    Friend WithEvents statusLabel1 As ToolStripStatusLabel
    Friend WithEvents statusLabel2 As ToolStripStatusLabel
    Friend WithEvents statusLabel3 As ToolStripStatusLabel
    Friend WithEvents checkForNewReleaseItem As ToolStripMenuItem
    Friend WithEvents rankingsItem As ToolStripMenuItem
    Friend WithEvents mainSeparator7 As ToolStripSeparator
    Friend WithEvents reloadAllDefaultsItem As ToolStripMenuItem
    Friend WithEvents caseTypeItem As ToolStripMenuItem
    Friend WithEvents bulletManufacturerItem As ToolStripMenuItem

    ''' <summary>
    ''' Each table-editing handler follows the same pattern. SetTypesTable must run before
    ''' ShowDialog so the dialog edits that table, and the Using block disposes the form after the
    ''' modal call returns.
    ''' </summary>
    Private Sub storageLocationsItem_Click(sender As Object, e As EventArgs) Handles storageLocationsItem.Click
        Using dlg As New FEditTypes()
            dlg.SetTypesTable(Globals.StorageData.GetListStorageLocationTable())
            dlg.ShowDialog()
        End Using
    End Sub

    Private Sub backupDataItem_Click(sender As Object, e As EventArgs) Handles backupDataItem.Click
        Using dlg As New FBackupRestore()
            ' Action must be set before ShowDialog so the shared FBackupRestore form runs in
            ' backup mode. The main form is passed as its owner.
            dlg.Action = FBackupRestore.BackupRestoreAction.Backup
            dlg.ShowDialog(Me)
        End Using
    End Sub

    Private Sub rollbackChangesItem_Click(sender As Object, e As EventArgs) Handles rollbackChangesItem.Click
        ' Only a return value of 0 from the command box triggers the rollback. Any other choice
        ' leaves both the settings and the loaded data untouched.
        If PSTaskDialog.cTaskDialog.ShowCommandBox(Me, My.Application.Info.ProductName, ResourceStrings.aap(618670045), ResourceStrings.aap(618669953), Nothing, Nothing, Nothing, ResourceStrings.aap(618669251), False, PSTaskDialog.eSysIcons.Warning, PSTaskDialog.eSysIcons.Shield, 1) = 0 Then
            ' The saved data is replaced by the backup copy first, and the in-memory dataset is
            ' then reloaded from it, so the settings and Globals.StorageData end up holding the
            ' same content.
            My.Settings.Data = My.Settings.BackupData
            DataSetXmlHelper.LoadDataSetXml(Globals.StorageData, My.Settings.Data)
            ' Lets pending window messages, such as repaints after the dialog closes, run before
            ' the grid is rebuilt.
            Application.DoEvents()
            LoadItemGrid()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same layout steps as printItem_Click and differs only in the PrintAction passed to
    ''' Print. Keep the two handlers in step when changing page setup, font or header.
    ''' </summary>
    Private Sub previewItem_Click(sender As Object, e As EventArgs) Handles previewItem.Click
        Using printer As New DataGridPrinter(dataGridView)
            With printer
                ' The PrintDocument is created only to read its default margins, which are copied
                ' into the new landscape page settings.
                Dim doc As New PrintDocument()
                Dim settings As New PageSettings()
                settings.Landscape = True
                settings.Margins = doc.DefaultPageSettings.Margins
                .SetCenterAlign(True)
                .SetPageSettings(settings)
                .SetPrintColor(Color.Red)
                .SetPrintFont(New Font(ResourceStrings.aap(618662595), 16.0F, FontStyle.Bold, GraphicsUnit.Point))
                ' Upper-casing with the invariant culture keeps the header the same on every
                ' locale, so an "i" in the table name does not become a dotted capital under
                ' Turkish rules.
                .SetHeaderText(CurrentTable.ToString().ToUpperInvariant())
                .Print(Me, PrintAction.PrintToPreview)
            End With
        End Using
    End Sub

    Private Sub printItem_Click(sender As Object, e As EventArgs) Handles printItem.Click
        Using printer As New DataGridPrinter(dataGridView)
            With printer
                Dim doc As New PrintDocument()
                Dim settings As New PageSettings()
                settings.Landscape = True
                settings.Margins = doc.DefaultPageSettings.Margins
                .SetCenterAlign(True)
                .SetPageSettings(settings)
                .SetPrintColor(Color.Red)
                .SetPrintFont(New Font(ResourceStrings.aap(618662595), 16.0F, FontStyle.Bold, GraphicsUnit.Point))
                .SetHeaderText(CurrentTable.ToString().ToUpperInvariant())
                ' Sends the pages straight to the printer instead of opening the preview window.
                .Print(Me, PrintAction.PrintToPrinter)
            End With
        End Using
    End Sub

    Private Sub maintenanceTypesItem_Click(sender As Object, e As EventArgs) Handles maintenanceTypesItem.Click
        Using dlg As New FEditTypes()
            dlg.SetTypesTable(Globals.StorageData.GetListMaintenanceTypesTable())
            dlg.ShowDialog()
        End Using
    End Sub

    Private Sub peopleItem_Click(sender As Object, e As EventArgs) Handles peopleItem.Click
        Using dlg As New FEditTypes()
            dlg.SetTypesTable(Globals.StorageData.GetPeopleTable())
            dlg.ShowDialog()
        End Using
    End Sub

    Private Sub visitWebsiteItem_Click(sender As Object, e As EventArgs) Handles visitWebsiteItem.Click
        Try
            ' Opens the absolute website address through the shell. Any exception, for example
            ' when no handler for the address is registered, is caught and reported instead of
            ' propagating.
            Process.Start(Globals.WebsiteUri.AbsoluteUri)
        Catch ex As Exception
            PSTaskDialog.cTaskDialog.MessageBox(ResourceStrings.aap(618669343), ResourceStrings.aap(618674936), ResourceStrings.aap(618674869), PSTaskDialog.eTaskDialogButtons.OK, PSTaskDialog.eSysIcons.Error)
        End Try
    End Sub

    Private Sub directionsItem_Click(sender As Object, e As EventArgs) Handles directionsItem.Click
        Using dlg As New FEditTypes()
            dlg.SetTypesTable(Globals.StorageData.GetListDirectionTable())
            dlg.ShowDialog()
        End Using
    End Sub

    Private Sub lightConditionsItem_Click(sender As Object, e As EventArgs) Handles lightConditionsItem.Click
        Using dlg As New FEditTypes()
            dlg.SetTypesTable(Globals.StorageData.GetLightConditionsTable())
            dlg.ShowDialog()
        End Using
    End Sub

    Private Sub checkForNewReleaseItem_Click(sender As Object, e As EventArgs) Handles checkForNewReleaseItem.Click
        ' The builder starts from the website address. Its path is extended rather than replaced,
        ' so the version resource resolves under the site's existing path.
        Dim builder As New UriBuilder(Globals.WebsiteUri)
        With builder
            .Path &= ResourceStrings.aap(618674777)
        End With
        Try
            ' The downloaded text must parse as a Version such as "2.1.0". Text that does not
            ' parse throws, and that exception lands in the same Catch block as a failed download.
            Dim latest As New Version(WebTextDownloader.Download(builder.Uri))
            ' Versions compare component by component, so 2.10 counts as newer than 2.9. An equal
            ' or older remote version falls through to the up-to-date message.
            If latest > My.Application.Info.Version Then
                ' The message is formatted with the invariant culture from the remote and local
                ' versions. A return value of 0 proceeds to open the release page.
                If PSTaskDialog.cTaskDialog.ShowCommandBox(Me, My.Application.Info.ProductName, String.Format(CultureInfo.InvariantCulture, ResourceStrings.aap(618674751), latest, My.Application.Info.Version), ResourceStrings.aap(618675171), ResourceStrings.aap(618675125), True, 1) = 0 Then
                    ' Here the path is replaced rather than appended, so the page keeps the
                    ' website's scheme and host but drops the version-file path set above.
                    builder.Path = ResourceStrings.aap(618675103)
                    Process.Start(builder.Uri.AbsoluteUri)
                End If
            Else
                PSTaskDialog.cTaskDialog.MessageBox(My.Application.Info.ProductName, ResourceStrings.aap(618675086), Nothing, PSTaskDialog.eTaskDialogButtons.OK, PSTaskDialog.eSysIcons.Information)
            End If
        Catch ex As Exception
            ' The failure message includes the website address, so the user can check for a
            ' release by hand.
            PSTaskDialog.cTaskDialog.MessageBox(My.Application.Info.ProductName, ResourceStrings.aap(618675026), String.Format(CultureInfo.InvariantCulture, ResourceStrings.aap(618674974), Globals.WebsiteUri.AbsoluteUri), PSTaskDialog.eTaskDialogButtons.OK, PSTaskDialog.eSysIcons.Information)
        End Try
    End Sub

    Private Sub rankingsItem_Click(sender As Object, e As EventArgs) Handles rankingsItem.Click
        Using dlg As New FEditTypes()
            dlg.SetTypesTable(Globals.StorageData.GetListRankingTypesTable())
            dlg.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Same pattern as the other table editors, bound to the bullet manufacturers table.
    ''' </summary>
    Private Sub bulletManufacturerItem_Click(sender As Object, e As EventArgs) Handles bulletManufacturerItem.Click
        Using dlg As New FEditTypes()
            dlg.SetTypesTable(Globals.StorageData.GetListBulletManufacturersTable())
            dlg.ShowDialog()
        End Using
    End Sub

End Class
