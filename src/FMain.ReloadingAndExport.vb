' Handles the main form's menu commands for editing lookup lists, turning automatic backups on or
' off, showing the what's-new dialog, searching, and exporting the grid. Each list-editing command
' passes a different list table from Globals.StorageData into a modal FEditTypes dialog. The CSV
' and HTML exports build their DataTable the same way. They create the edit form that matches
' CurrentTable without showing it and walk its controls in tab order. Each control Tag that names
' an attribute type of the current table becomes a column, and each grid row's "DB ID" cell is
' then used to fetch that row's attribute values. Backup and export folders are remembered in
' My.Settings between runs.
Partial Public Class FMain
  Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region

  Friend WithEvents PowderTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents PrimerListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents WadTypesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents PreferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents AutomaticBackupsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents StatusTypesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
  Friend WithEvents WhatsNewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents StockTypesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents tsbExport As System.Windows.Forms.ToolStripDropDownButton
  Friend WithEvents CSVForSpreadsheetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents HTMLReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents HTMLReportSelectedItemOnlyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents tsbComponents As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents BrassToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents LubeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents MiscComponentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ShowReloadingComponentDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CSVForSpreadsheetsBelowColumnsOnlyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
  Friend WithEvents txtSearch As System.Windows.Forms.ToolStripTextBox
  Friend WithEvents btnSearch As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator

  Private Delegate Function StringDialogHandler(value As String) As DialogResult

  ''' <summary>
  ''' FEditTypes works on whatever list table it is handed, so this handler differs from the other
  ''' list editors only in the table it passes. The Using block disposes the dialog once ShowDialog
  ''' returns.
  ''' </summary>
  Private Sub PowderTypeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PowderTypeToolStripMenuItem.Click
    Using frm As New FEditTypes()
      frm.SetTypesTable(Globals.StorageData.GetListPowderTypesTable())
      frm.ShowDialog()
    End Using
  End Sub

  Private Sub WadTypesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WadTypesToolStripMenuItem.Click
    Using frm As New FEditTypes()
      frm.SetTypesTable(Globals.StorageData.GetListWadManufacturersTable())
      frm.ShowDialog()
    End Using
  End Sub

  Private Sub AutomaticBackupsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AutomaticBackupsToolStripMenuItem.Click
    ' Checking the item makes the user pick a backup folder. Cancelling the picker unchecks the
    ' item again, so AutoBackup can only be saved as True together with a chosen folder.
    If AutomaticBackupsToolStripMenuItem.Checked Then
      Using fbd As New FolderBrowserDialog()
        fbd.ShowNewFolderButton = True
        fbd.Description = ""
        fbd.Description &= ""
        ' The picker opens at the folder chosen last time.
        fbd.SelectedPath = My.Settings.LastBackupLocation
        If fbd.ShowDialog() = DialogResult.OK Then
          My.Settings.LastBackupLocation = fbd.SelectedPath
        Else
          AutomaticBackupsToolStripMenuItem.Checked = False
        End If
      End Using
    End If
    ' This runs on both paths, so unchecking the item also writes False to the setting.
    My.Settings.AutoBackup = AutomaticBackupsToolStripMenuItem.Checked
  End Sub

  Private Sub WhatsNewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WhatsNewToolStripMenuItem.Click
    ' Uses the My.Forms default instance of FWhatsNew, shown modally with this form as its owner.
    My.Forms.FWhatsNew.ShowDialog(Me)
  End Sub

  Private Sub StockTypesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockTypesToolStripMenuItem.Click
    Using frm As New FEditTypes()
      frm.SetTypesTable(Globals.StorageData.GetListStockTypeTable())
      frm.ShowDialog()
    End Using
  End Sub

  Private Sub CSVForSpreadsheetsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CSVForSpreadsheetsToolStripMenuItem.Click
    Dim sfd As SaveFileDialog = saveFileDialog
    sfd.InitialDirectory = My.Settings.LastExportLocation
    sfd.AddExtension = True
    sfd.DefaultExt = ""
    ' The suggested file name comes from the CurrentTable value's name, so a firearm export starts
    ' out named after "firearm".
    sfd.FileName = CurrentTable.ToString() & ""
    sfd.Filter = ""
    If sfd.ShowDialog() = DialogResult.OK Then
      ' Only the folder is stored, so the next export opens in the same place.
      My.Settings.LastExportLocation = IO.Path.GetDirectoryName(sfd.FileName)
      Using dt As New DataTable()
        dt.Locale = Globalization.CultureInfo.CurrentCulture
        Dim columns As New List(Of String)
        ' "Name" is always the first column and is filled from the grid's "Name" cell. The
        ' attribute columns found below follow it in tab order.
        dt.Columns.Add("Name")
        Dim frm As Form = Nothing
        ' The form is created only so its control Tags can be read. It is never shown, and it is
        ' disposed once the scan ends.
        Select Case CurrentTable
          Case Globals.tabletype.accessory
            frm = New FAccessory()
          Case Globals.tabletype.ammunition
            frm = New FAmmunition()
          Case Globals.tabletype.firearm
            frm = New FFirearm()
          Case Globals.tabletype.maintenance
            frm = New FMaintenance()
          Case Globals.tabletype.target
            frm = New FTarget()
          Case Globals.tabletype.components
            frm = New FComponents()
        End Select
        ' GetNextControl with forward set to True walks the form's controls, including nested
        ' ones, in tab order until it returns Nothing.
        Dim ctl As Control = frm.GetNextControl(Me, True)
        While ctl IsNot Nothing
          ' A control becomes a column only if its Tag is non-empty and the attribute-type table
          ' has a row for (CurrentTable name, Tag). A control whose Tag has no such row is
          ' skipped.
          If ctl.Tag IsNot Nothing AndAlso Not String.IsNullOrEmpty(ctl.Tag.ToString()) AndAlso Globals.StorageData.GetAttributeTypeTable().FindByKeys(CurrentTable.ToString(), ctl.Tag.ToString()) IsNot Nothing Then
            dt.Columns.Add(ctl.Tag.ToString())
            columns.Add(ctl.Tag.ToString())
          End If
          ctl = frm.GetNextControl(ctl, True)
        End While
        frm.Dispose()
        ' Rows are exported in the grid's current display order. The hidden "DB ID" cell,
        ' converted with CInt, is the key for every attribute lookup on that row.
        For Each gridRow As DataGridViewRow In dataGridView.Rows
          Dim newRow As DataRow = dt.NewRow()
          newRow("Name") = gridRow.Cells("Name").Value
          For Each columnName As String In columns
            Dim attribute As StorageDataSet.AttributeRow = Globals.StorageData.GetAttributeTable().FindAttributeRow(CInt(gridRow.Cells("DB ID").Value), CurrentTable.ToString(), columnName)
            ' When an item has no stored value for an attribute, that cell is left as DBNull and
            ' is written out empty.
            If attribute IsNot Nothing Then
              newRow(columnName) = attribute.Value
            End If
          Next
          dt.Rows.Add(newRow)
        Next
        Dim writer As New CsvWriter()
        ' The first CSV line holds the column names, starting with "Name".
        writer.SetIncludeHeader(True)
        ' The False argument overwrites any existing file instead of appending. The text is
        ' written in the system's default ANSI code page.
        My.Computer.FileSystem.WriteAllText(sfd.FileName, writer.WriteTable(dt), False, System.Text.Encoding.Default)
        PSTaskDialog.cTaskDialog.MessageBox(Me, My.Application.Info.ProductName, "", "", PSTaskDialog.eTaskDialogButtons.OK, PSTaskDialog.eSysIcons.Information)
      End Using
      sfd = Nothing
    End If
  End Sub

  Private Sub HTMLReportSelectedItemOnlyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HTMLReportSelectedItemOnlyToolStripMenuItem.Click
    ' Without a selected row the command does nothing.
    If dataGridView.SelectedRows.Count <> 0 Then
      Using dt As New DataTable()
        dt.Locale = Globalization.CultureInfo.CurrentCulture
        Dim columns As New List(Of String)
        dt.Columns.Add("Name")
        Dim frm As Form = Nothing
        Select Case CurrentTable
          Case Globals.tabletype.accessory
            frm = New FAccessory()
          Case Globals.tabletype.ammunition
            frm = New FAmmunition()
          Case Globals.tabletype.firearm
            frm = New FFirearm()
          Case Globals.tabletype.maintenance
            frm = New FMaintenance()
          Case Globals.tabletype.target
            frm = New FTarget()
          Case Globals.tabletype.components
            frm = New FComponents()
        End Select
        ' The columns are found the same way as for the CSV export, so both outputs list the same
        ' attributes in the same order.
        Dim ctl As Control = frm.GetNextControl(Me, True)
        While ctl IsNot Nothing
          If ctl.Tag IsNot Nothing AndAlso Not String.IsNullOrEmpty(ctl.Tag.ToString()) AndAlso Globals.StorageData.GetAttributeTypeTable().FindByKeys(CurrentTable.ToString(), ctl.Tag.ToString()) IsNot Nothing Then
            dt.Columns.Add(ctl.Tag.ToString())
            columns.Add(ctl.Tag.ToString())
          End If
          ctl = frm.GetNextControl(ctl, True)
        End While
        frm.Dispose()
        ' Only the first selected row goes into the report, even when several rows are selected.
        Dim gridRow As DataGridViewRow = dataGridView.SelectedRows(0)
        Dim newRow As DataRow = dt.NewRow()
        newRow("Name") = gridRow.Cells("Name").Value
        For Each columnName As String In columns
          Dim attribute As StorageDataSet.AttributeRow = Globals.StorageData.GetAttributeTable().FindAttributeRow(CInt(gridRow.Cells("DB ID").Value), CurrentTable.ToString(), columnName)
          If attribute IsNot Nothing Then
            newRow(columnName) = attribute.Value
          End If
        Next
        dt.Rows.Add(newRow)
        Using report As New FReport()
          report.ReportDataTable = dt
          ' ProperCase turns the enum name into a heading; for example, "ammunition" becomes
          ' "Ammunition".
          report.ItemType = StrConv(CurrentTable.ToString(), VbStrConv.ProperCase)
          report.ShowDialog()
        End Using
      End Using
    End If
  End Sub

  Private Sub LubeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LubeToolStripMenuItem.Click
    Using frm As New FEditTypes()
      frm.SetTypesTable(Globals.StorageData.GetListLubesTable())
      frm.ShowDialog()
    End Using
  End Sub

  Private Sub txtSearch_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSearch.KeyDown
    ' Only a plain Return press starts a search. KeyData includes modifiers, so Shift+Return does
    ' not match.
    If e.KeyData = Keys.Return Then
      ' Suppressing the key press keeps Return from reaching the text box.
      e.SuppressKeyPress = True
      ' The highlight handler is called directly with Nothing for both sender and event arguments,
      ' exactly as if its own event had fired.
      ToggleHighlight(Nothing, Nothing)
    End If
  End Sub

End Class
