' Handles the main window's toolbar, menu and grid events: switching the listed table, sorting by
' header click, giving rows archive menus, adding records and opening the list editors. The table
' handlers work from the shared CurrentTable value and then call LoadItemGrid to rebuild the grid.
' A header click also saves the chosen sort for the current table in the column-sort table of
' Globals.StorageData. DataBindingComplete gives each row its context menu, and MouseDown copies
' that menu onto the grid on a right-click. Option Compare Text makes the = string tests in this
' file case-insensitive.
Option Compare Text

Partial Class FMain
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' WithEvents on these controls is what lets the Handles clauses below attach to them, so any
  ''' control named in a Handles clause must stay declared this way.
  ''' </summary>
  Friend WithEvents mainToolStrip As System.Windows.Forms.ToolStrip
  Friend WithEvents statusStrip As System.Windows.Forms.StatusStrip
  Friend WithEvents ammunitionButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents firearmsButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents targetsButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents dataGridView As System.Windows.Forms.DataGridView
  Friend WithEvents mainSeparator1 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents mainSeparator2 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents mainSeparator3 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents utilitiesDropDown As System.Windows.Forms.ToolStripDropDownButton
  Friend WithEvents utilitiesContextMenu As System.Windows.Forms.ContextMenuStrip
  Friend WithEvents changePasswordItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents folderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
  Friend WithEvents openFileDialog As System.Windows.Forms.OpenFileDialog
  Friend WithEvents accessoriesButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents mainSeparator4 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents maintenanceButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents mainSeparator5 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents editListsItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents countryListItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents caliberListItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents subMenuStrip As System.Windows.Forms.ToolStrip
  Friend WithEvents addButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents editButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents deleteButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents editColumnsButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents showArchiveButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents archiveButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents firearmTypesItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents mainSeparator6 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ammunitionTypesItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents accessoryTypesItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents firearmManufacturersItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ammunitionManufacturersItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents accessoryManufacturersItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents sightListItem As System.Windows.Forms.ToolStripMenuItem

  Private Sub AmmunitionButton_Click(sender As Object, e As EventArgs) Handles ammunitionButton.Click
    ' The grid reloads only when the table actually changes, so clicking the button of the table
    ' already shown does nothing.
    If CurrentTable <> Globals.tabletype.ammunition Then
      CurrentTable = Globals.tabletype.ammunition
      LoadItemGrid()
    End If
  End Sub

  Private Sub DataGridView_BindingContextChanged(sender As Object, e As EventArgs) Handles dataGridView.BindingContextChanged
  End Sub

  Private Sub DataGridView_ColumnHeaderMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dataGridView.ColumnHeaderMouseClick
    With dataGridView
      ' CType throws InvalidCastException if the grid is bound to anything other than a DataTable.
      Dim table As System.Data.DataTable = CType(.DataSource, System.Data.DataTable)
      ' ApplySortOrder gets the bound table and the clicked column's name before any header glyph
      ' is changed.
      ApplySortOrder(table, .Columns(e.ColumnIndex).Name)
      ' Clearing the glyph on every other column leaves an arrow on the clicked header only.
      For Each column As System.Windows.Forms.DataGridViewColumn In .Columns
        If column.Index <> e.ColumnIndex Then
          column.HeaderCell.SortGlyphDirection = System.Windows.Forms.SortOrder.None
        End If
      Next
      ' The clicked header's current glyph picks the next direction: Ascending goes to Descending,
      ' and None or Descending goes to Ascending. A first click on an unsorted column therefore
      ' sorts ascending. The sort itself uses the column named by the resource string, not the
      ' clicked column.
      Select Case .Columns(e.ColumnIndex).HeaderCell.SortGlyphDirection
        Case System.Windows.Forms.SortOrder.Ascending
          .Sort(dataGridView.Columns(ResourceStrings.GetString(618675406)), System.ComponentModel.ListSortDirection.Descending)
          .Columns(e.ColumnIndex).HeaderCell.SortGlyphDirection = System.Windows.Forms.SortOrder.Descending
        Case System.Windows.Forms.SortOrder.None, System.Windows.Forms.SortOrder.Descending
          .Sort(dataGridView.Columns(ResourceStrings.GetString(618675406)), System.ComponentModel.ListSortDirection.Ascending)
          .Columns(e.ColumnIndex).HeaderCell.SortGlyphDirection = System.Windows.Forms.SortOrder.Ascending
      End Select
      ' The saved sort row is keyed by CurrentTable.ToString(), so each table keeps at most one
      ' entry. With no sort, that entry is deleted. Otherwise an existing entry is updated, or a
      ' new one is added with the table key, the column name and the SortOrder text.
      If dataGridView.SortOrder = System.Windows.Forms.SortOrder.None Then
        If Globals.StorageData.GetColumnSortTable().FindByKey(CurrentTable.ToString()) IsNot Nothing Then
          Globals.StorageData.GetColumnSortTable().FindByKey(CurrentTable.ToString()).Delete()
        End If
      ElseIf Globals.StorageData.GetColumnSortTable().FindByKey(CurrentTable.ToString()) IsNot Nothing Then
        Globals.StorageData.GetColumnSortTable().FindByKey(CurrentTable.ToString()).SortedColumn = .Columns(e.ColumnIndex).Name
        Globals.StorageData.GetColumnSortTable().FindByKey(CurrentTable.ToString()).Direction = .SortOrder.ToString()
      Else
        ' Passing True to LoadDataRow accepts the new row at once.
        Globals.StorageData.GetColumnSortTable().LoadDataRow(New String() {CurrentTable.ToString(), .Columns(e.ColumnIndex).Name, .SortOrder.ToString()}, True)
      End If
      ' AcceptChanges runs after every branch, so the delete, update or insert is committed here
      ' and not left pending.
      Globals.StorageData.AcceptChanges()
    End With
  End Sub

  Private Sub DataGridView_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dataGridView.CellDoubleClick
    OpenSelectedItem(sender, e)
  End Sub

  Private Sub DataGridView_DataBindingComplete(sender As Object, e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dataGridView.DataBindingComplete
    ' Each row is tested on the cell named by one resource string against the text of another.
    ' Because of Option Compare Text, the match ignores case. Matching rows are greyed and get the
    ' unarchive menu, and all other rows get the archive menu that MouseDown later hands to the
    ' grid.
    For Each row As System.Windows.Forms.DataGridViewRow In dataGridView.Rows
      If row.Cells(ResourceStrings.GetString(618665156)).Value.ToString() = ResourceStrings.GetString(618675397) Then
        row.DefaultCellStyle.ForeColor = System.Drawing.Color.Gray
        row.ContextMenuStrip = unArchiveContextMenu
      Else
        row.ContextMenuStrip = archiveContextMenu
      End If
    Next
  End Sub

  Private Sub DataGridView_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles dataGridView.MouseDown
    ' Only right-clicks are handled here, and left-clicks keep the grid's normal selection
    ' behaviour.
    If e.Button = System.Windows.Forms.MouseButtons.Right Then
      Dim hit As System.Windows.Forms.DataGridView.HitTestInfo = dataGridView.HitTest(e.X, e.Y)
      ' Mono opens only the grid's own menu, never a row's, so the grid takes the clicked row's menu.
      dataGridView.ContextMenuStrip = Nothing
      ' A hit outside the rows, such as a header or the empty area, gives a RowIndex of -1. The
      ' grid then keeps the Nothing set above and shows no menu.
      If hit.RowIndex >= 0 And hit.RowIndex < dataGridView.Rows.Count Then
        dataGridView.Rows(hit.RowIndex).Selected = True
        dataGridView.ContextMenuStrip = dataGridView.Rows(hit.RowIndex).ContextMenuStrip
        ' Setting the current cell to the row's last cell moves the current row to the clicked
        ' row, so commands run from the menu act on that row. DoEvents then lets the pending
        ' selection changes run before the handler returns.
        Dim lastCell As Integer = dataGridView.Rows(hit.RowIndex).Cells.Count - 1
        dataGridView.CurrentCell = dataGridView.Rows(hit.RowIndex).Cells(lastCell)
        System.Windows.Forms.Application.DoEvents()
      End If
    End If
  End Sub

  Private Sub CountryListItem_Click(sender As Object, e As EventArgs) Handles countryListItem.Click
    ' Each list menu item opens the same modal FEditTypes editor on a different storage table.
    ' Using disposes the dialog once it closes.
    Using dlg As New FEditTypes()
      dlg.SetTypesTable(Globals.StorageData.GetListCountryOfOriginTable())
      dlg.ShowDialog()
    End Using
  End Sub

  Private Sub CaliberListItem_Click(sender As Object, e As EventArgs) Handles caliberListItem.Click
    Using dlg As New FEditTypes()
      dlg.SetTypesTable(Globals.StorageData.GetCalibersTable())
      dlg.ShowDialog()
    End Using
  End Sub

  Private Sub AddButton_Click(sender As Object, e As EventArgs) Handles addButton.Click
    ' An unlicensed session may not add records once the grid already holds 3 rows. For example,
    ' with 3 rows shown, the handler shows a shield message box and returns before any form opens.
    If Not BriteRenApp.Session.IsLicensed AndAlso dataGridView.RowCount >= 3 Then
      PSTaskDialog.cTaskDialog.MessageBox(ResourceStrings.GetString(618674514), ResourceStrings.GetString(618674497), String.Empty, PSTaskDialog.eTaskDialogButtons.Close, PSTaskDialog.eSysIcons.Shield)
      Exit Sub
    End If
    ' Result starts as Cancel, so a CurrentTable that matches no case below skips straight to the
    ' -1 reset and the grid reload.
    Dim result As System.Windows.Forms.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Select Case CurrentTable
      Case Globals.tabletype.accessory
        Using frm As New FAccessory()
          ' Each record form is opened with Id 0, and the Id it holds after closing is kept in
          ' _selectedIndex.
          frm.Id = 0
          result = frm.ShowDialog()
          _selectedIndex = frm.Id
        End Using
      Case Globals.tabletype.ammunition
        Using frm As New FAmmunition()
          frm.Id = 0
          result = frm.ShowDialog()
          _selectedIndex = frm.Id
        End Using
      Case Globals.tabletype.firearm
        Using frm As New FFirearm()
          frm.Id = 0
          result = frm.ShowDialog()
          _selectedIndex = frm.Id
        End Using
      Case Globals.tabletype.maintenance
        Using frm As New FMaintenance()
          frm.Id = 0
          result = frm.ShowDialog()
          _selectedIndex = frm.Id
        End Using
      Case Globals.tabletype.target
        Using frm As New FTarget()
          frm.Id = 0
          result = frm.ShowDialog()
          _selectedIndex = frm.Id
        End Using
      Case Globals.tabletype.components
        Using frm As New FComponents()
          frm.Id = 0
          result = frm.ShowDialog()
          _selectedIndex = frm.Id
        End Using
    End Select
    ' Only an OK result starts the background save. Any other result resets _selectedIndex to -1.
    ' The grid is reloaded in either case.
    If result = System.Windows.Forms.DialogResult.OK Then
      StartBackgroundSave()
    Else
      _selectedIndex = -1
    End If
    LoadItemGrid()
  End Sub

  Private Sub FirearmTypesItem_Click(sender As Object, e As EventArgs) Handles firearmTypesItem.Click
    Using dlg As New FEditTypes()
      ' Same editor pattern as the country list, here bound to the firearm types table.
      dlg.SetTypesTable(Globals.StorageData.GetFirearmTypesTable())
      dlg.ShowDialog()
    End Using
  End Sub

  Private Sub AccessoryTypesItem_Click(sender As Object, e As EventArgs) Handles accessoryTypesItem.Click
    Using dlg As New FEditTypes()
      ' Same editor pattern, bound to the accessory types list table.
      dlg.SetTypesTable(Globals.StorageData.GetListAccessoryTypesTable())
      dlg.ShowDialog()
    End Using
  End Sub

  Private Sub FirearmManufacturersItem_Click(sender As Object, e As EventArgs) Handles firearmManufacturersItem.Click
    Using dlg As New FEditTypes()
      ' Same editor pattern, bound to the firearm manufacturers table.
      dlg.SetTypesTable(Globals.StorageData.GetFirearmManufacturersTable())
      dlg.ShowDialog()
    End Using
  End Sub
End Class
