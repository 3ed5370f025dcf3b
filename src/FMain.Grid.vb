' Fills the main form's item grid from the in-memory storage data set and handles opening items
' from it. LoadItemGrid builds a DataTable with hidden ID, archived and sort-rank columns plus one
' column per listed attribute of the current table type, adds a row per item, and binds the table
' to the grid. ApplySortOrder writes each row's rank into the hidden rank column, so the grid
' sorts on one integer column while the sort glyph shows on the saved column. The search button's
' back color doubles as the filter-on flag, set by ToggleHighlight and read by LoadItemGrid.
' OpenSelectedItem stores the edited item's ID in _selectedIndex so the reload that follows can
' reselect that row.
Option Compare Text
Option Explicit On
Option Strict On
Option Infer Off
Imports System.Globalization

Partial Public Class FMain
    Inherits Form

#Region "MISC Private Vars"
    ' The grid's hidden Archived and Sort_Order columns go by the keys the grid events read them by.
    Private Shared ReadOnly ArchivedColumn As String = ResourceStrings.GetString(618665156)
    Private Shared ReadOnly SortOrderColumn As String = ResourceStrings.GetString(618675406)
#End Region

#Region "Fill Grid"
    ''' <summary>
    ''' Does nothing until IsLoaded is True, so calls made while the form is still starting are
    ''' ignored.
    ''' </summary>
    Private Sub LoadItemGrid()
        If IsLoaded = True Then
            Using dtTable As New DataTable
                dtTable.Locale = CultureInfo.CurrentCulture

                dtTable.Columns.Add("DB ID")
                ' The primary key on DB ID is what lets ApplySortOrder find rows by ID with
                ' Rows.Find, and a duplicate ID would throw here.
                dtTable.PrimaryKey = New DataColumn() {dtTable.Columns("DB ID")}
                dtTable.Columns.Add(ArchivedColumn)
                ' Typed as Integer so the rank sorts numerically, putting 10 after 9 rather than
                ' after 1.
                dtTable.Columns.Add(SortOrderColumn, GetType(Integer))
                dtTable.Columns.Add("Name")

                ' Attribute columns come from listing rows whose name column equals the current
                ' table name, ordered by the type column; a name containing DATE anywhere, in any
                ' case, gets a DateTime column so it sorts by date.
                For Each r As StorageDataSet.ColumnListingRow In Globals.StorageData.GetColumnListingTable().Select(String.Format(CultureInfo.CurrentCulture, "[{0}] = '{1}'", Globals.StorageData.GetColumnListingTable().GetNameColumn().ColumnName, CurrentTable.ToString), Globals.StorageData.GetColumnListingTable().GetTypeColumn().ColumnName)
                    If r.ColumnName.ToUpperInvariant.Contains("DATE") Then
                        dtTable.Columns.Add(r.ColumnName, GetType(DateTime))
                    Else
                        dtTable.Columns.Add(r.ColumnName)
                    End If
                Next

                ' When filtering, this collects the ID of every item that has any attribute value
                ' containing the search text, with single quotes doubled so the text stays inside
                ' the filter's string literal.
                Dim AttribMatch As New List(Of Integer)
                If btnSearch.BackColor <> Color.Transparent Then
                    Try
                        For Each a As StorageDataSet.AttributeRow In Globals.StorageData.GetAttributeTable().Select(String.Format(CultureInfo.CurrentCulture, "Value Like '%{0}%'", txtSearch.Text.Replace("'", "''")))
                            AttribMatch.Add(a.ItemID)
                        Next
                    Catch ex As Exception
                        ' If Select rejects the expression, clearing the color makes every later
                        ' check in this fill treat filtering as off, so all items are listed.
                        MsgBox("Filter criteria is invalid.  Try again.")
                        btnSearch.BackColor = Color.Transparent
                    End Try
                End If

                ' Keeps items whose type equals the current table name and, unless
                ' ShowArchivedItems is set, only those with Archived = 0; IIf evaluates both
                ' branches, so the column-name lookup runs either way.
                For Each i As StorageDataSet.ItemRow In Globals.StorageData.GetItemTable().Select(String.Format(CultureInfo.CurrentCulture, "[{0}] = '{1}' {2}", Globals.StorageData.GetItemTable().ItemTypeColumn.ColumnName, CurrentTable.ToString, IIf(SettingsAccessor.GetSettings().ShowArchivedItems, String.Empty, " AND [" & Globals.StorageData.GetItemTable().ArchivedColumn.ColumnName & "] = 0").ToString))
                    Dim r As DataRow = dtTable.NewRow()
                    r("DB ID") = i.ID
                    r("Name") = i.Name
                    ' Archived items get a resource string, others get False, stored as text
                    ' because the column has the default String type.
                    r(ArchivedColumn) = IIf(i.Archived, ResourceStrings.GetString(618675397), i.Archived)

                    ' Looks up an attribute for every column by item ID, table name and column
                    ' name, so a column with no matching attribute stays DBNull.
                    For Each c As DataColumn In dtTable.Columns
                        Dim attVal As StorageDataSet.AttributeRow = Globals.StorageData.GetAttributeTable().FindAttributeRow(i.ID, CurrentTable.ToString, c.ColumnName)
                        If attVal IsNot Nothing = True Then
                            If c.DataType Is GetType(DateTime) Then
                                Dim dtdate As Date
                                ' Tries the current culture first, then BackupCulture; if both
                                ' fail dtdate is left at Date.MinValue and that is what gets
                                ' stored.
                                If Date.TryParse(attVal.Value, dtdate) = False Then
                                    Date.TryParse(attVal.Value, BriteRenApp.BackupCulture, DateTimeStyles.AssumeLocal, dtdate)
                                End If
                                r(c.ColumnName) = dtdate
                            Else
                                r(c.ColumnName) = attVal.Value
                            End If
                        End If
                    Next
                    ' With the filter on, a row is kept if an attribute matched or its name
                    ' contains the search text ignoring case, e.g. a search for lon keeps a row
                    ' named Long Gun.
                    If btnSearch.BackColor <> Color.Transparent Then 'doing a filter by value
                        If AttribMatch.Contains(i.ID) = True Then
                            dtTable.Rows.Add(r)
                        ElseIf i.Name.IndexOf(txtSearch.Text, StringComparison.OrdinalIgnoreCase) >= 0 Then
                            dtTable.Rows.Add(r)
                        End If
                    Else
                        dtTable.Rows.Add(r)
                    End If
                Next
                ' Marks every row unchanged before ranks are written.
                dtTable.AcceptChanges()

                ' The saved sort entry is keyed by the table name, and ranks are filled before
                ' binding so the grid can sort on them at once.
                If Globals.StorageData.GetColumnSortTable().FindByKey(CurrentTable.ToString) IsNot Nothing = True Then
                    Dim sortcolumn As String = Globals.StorageData.GetColumnSortTable().FindByKey(CurrentTable.ToString).SortedColumn
                    ApplySortOrder(dtTable, sortcolumn)
                End If

                With dataGridView
                    ' Clearing the source first forces the grid to rebind and regenerate its
                    ' columns for the new table's layout.
                    .DataSource = Nothing
                    .DataSource = dtTable

                    .Columns(ArchivedColumn).Visible = False
                    .Columns("DB ID").Visible = False
                    .Columns(SortOrderColumn).Visible = False


                    For Each c As DataGridViewColumn In .Columns
                        ' Programmatic mode stops a header click from sorting by that column's own
                        ' values; ordering goes through the hidden rank column instead.
                        c.SortMode = DataGridViewColumnSortMode.Programmatic
                    Next

                    .ClearSelection()
                    .AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)

                    If Globals.StorageData.GetColumnSortTable().FindByKey(CurrentTable.ToString) IsNot Nothing = True Then
                        Try
                            ' Sorts by the rank column in the stored direction, parsed from its
                            ' enum name, and then draws the glyph on the saved visible column so
                            ' the user sees which column set the order.
                            .Sort(.Columns(SortOrderColumn), CType([Enum].Parse(GetType(ComponentModel.ListSortDirection), Globals.StorageData.GetColumnSortTable().FindByKey(CurrentTable.ToString).Direction), ComponentModel.ListSortDirection))
                            Select Case CType([Enum].Parse(GetType(ComponentModel.ListSortDirection), Globals.StorageData.GetColumnSortTable().FindByKey(CurrentTable.ToString).Direction), ComponentModel.ListSortDirection)
                                Case Is = ComponentModel.ListSortDirection.Ascending
                                    .Columns(Globals.StorageData.GetColumnSortTable().FindByKey(CurrentTable.ToString).SortedColumn).HeaderCell.SortGlyphDirection = SortOrder.Ascending
                                Case Is = ComponentModel.ListSortDirection.Descending
                                    .Columns(Globals.StorageData.GetColumnSortTable().FindByKey(CurrentTable.ToString).SortedColumn).HeaderCell.SortGlyphDirection = SortOrder.Descending
                            End Select
                        Catch ex As Exception
                            'The column we were sorting on isn't there, so we'll simply skip it
                        End Try
                    End If

                    ' _selectedIndex holds an item ID, not a row index, and -1 means none;
                    ' Cells(0) is DB ID because it was the first column added, and the value is
                    ' reset on a match so later reloads don't reselect.
                    If _selectedIndex <> -1 Then 'We're going to select a row that was newly added or whatever
                        For Each r As DataGridViewRow In dataGridView.Rows
                            If CType(r.Cells(0).Value, Integer) = _selectedIndex Then
                                r.Selected = True
                                _selectedIndex = -1
                                r.Cells("Name").Selected = True
                                ' Scrolls only when the match lies past the count of fully shown
                                ' rows, e.g. with 20 rows shown a match at index 35 becomes the
                                ' first displayed row.
                                If .DisplayedRowCount(False) < r.Index Then
                                    .FirstDisplayedScrollingRowIndex = r.Index
                                    .PerformLayout()
                                End If
                            End If
                        Next
                    End If
                End With
                If btnSearch.BackColor <> Color.Transparent Then
                    ' The row count is shown only while filtering and cleared otherwise.
                    statusLabel3.Text = String.Format(My.Resources.ShowingXItemsMsg, dataGridView.RowCount)
                Else
                    statusLabel3.Text = String.Empty
                End If

                ' Every category button is cleared first so that only the current table's button
                ' ends up highlighted.
                firearmsButton.BackColor = Color.Transparent
                ammunitionButton.BackColor = Color.Transparent
                accessoriesButton.BackColor = Color.Transparent
                targetsButton.BackColor = Color.Transparent
                maintenanceButton.BackColor = Color.Transparent
                tsbComponents.BackColor = Color.Transparent

                Select Case CurrentTable
                    Case Is = Globals.tabletype.accessory
                        accessoriesButton.BackColor = ControlPaint.ContrastControlDark
                    Case Is = Globals.tabletype.ammunition
                        ammunitionButton.BackColor = ControlPaint.ContrastControlDark
                    Case Is = Globals.tabletype.firearm
                        firearmsButton.BackColor = ControlPaint.ContrastControlDark
                    Case Is = Globals.tabletype.maintenance
                        maintenanceButton.BackColor = ControlPaint.ContrastControlDark
                    Case Is = Globals.tabletype.target
                        targetsButton.BackColor = ControlPaint.ContrastControlDark
                    Case Is = Globals.tabletype.components
                        tsbComponents.BackColor = ControlPaint.ContrastControlDark
                End Select
            End Using

            ' Stores the current table as LastMenu in the settings.
            SettingsAccessor.GetSettings().LastMenu = CurrentTable.ToString

            Me.Invalidate()

            BriteRenApp.LogMessage(New String() {Me.Name, "Grid filled", CurrentTable.ToString, "Count: " & dataGridView.Rows.Count})
        End If
    End Sub

    ''' <summary>
    ''' An empty search always turns the filter off; otherwise each click toggles the color between
    ''' SpringGreen and Transparent, and the grid is reloaded either way.
    ''' </summary>
    Private Sub ToggleHighlight(sender As System.Object, e As System.EventArgs) Handles btnSearch.Click
        If txtSearch.Text = String.Empty Then
            btnSearch.BackColor = Color.Transparent
        Else
            btnSearch.BackColor = CType(IIf(btnSearch.BackColor = Color.SpringGreen, Color.Transparent, Color.SpringGreen), Color)
        End If
        LoadItemGrid()
    End Sub


#End Region

#Region "Grid Events"
    ''' <summary>
    ''' Takes cell-event arguments but uses only the grid's current row, warning and returning if
    ''' there is none.
    ''' </summary>
    Private Sub OpenSelectedItem(sender As System.Object, e As DataGridViewCellEventArgs)
        If dataGridView.CurrentRow Is Nothing Then
            PSTaskDialog.cTaskDialog.MessageBox(ResourceLookup.GetString(618675376), ResourceLookup.GetString(618675367), String.Empty, PSTaskDialog.eTaskDialogButtons.Close, PSTaskDialog.eSysIcons.Shield)
            Exit Sub
        End If

        BriteRenApp.LogMessage(New String() {Me.Name, ResourceLookup.GetString(618675282), CurrentTable.ToString, ResourceLookup.GetString(618675266), CInt(dataGridView.CurrentRow.Cells("DB ID").Value).ToString})

        Me.Cursor = Cursors.WaitCursor
        ' Lets the wait cursor paint before the modal editor opens.
        Application.DoEvents()

        Dim result As DialogResult = DialogResult.Cancel
        ' Set before the editor opens, so the reload below reselects this row whether the dialog
        ' returns OK or not.
        _selectedIndex = CInt(dataGridView.CurrentRow.Cells("DB ID").Value)

        Select Case CurrentTable
            Case Is = Globals.tabletype.accessory
                Using frm As New FAccessory
                    frm.Id = CInt(dataGridView.CurrentRow.Cells("DB ID").Value)
                    result = frm.ShowDialog(Me)
                End Using
            Case Is = Globals.tabletype.ammunition
                Using frm As New FAmmunition
                    frm.Id = CInt(dataGridView.CurrentRow.Cells("DB ID").Value)
                    result = frm.ShowDialog(Me)
                End Using
            Case Is = Globals.tabletype.firearm
                Using frm As New FFirearm
                    frm.Id = CInt(dataGridView.CurrentRow.Cells("DB ID").Value)
                    result = frm.ShowDialog(Me)
                End Using
            Case Is = Globals.tabletype.maintenance
                Using frm As New FMaintenance
                    frm.Id = CInt(dataGridView.CurrentRow.Cells("DB ID").Value)
                    result = frm.ShowDialog(Me)
                End Using
            Case Is = Globals.tabletype.target
                Using frm As New FTarget
                    frm.Id = CInt(dataGridView.CurrentRow.Cells("DB ID").Value)
                    result = frm.ShowDialog(Me)
                End Using
            Case Is = Globals.tabletype.components
                Using frm As New FComponents
                    frm.Id = CInt(dataGridView.CurrentRow.Cells("DB ID").Value)
                    result = frm.ShowDialog(Me)
                End Using
        End Select

        ' Saves in the background only when the editor returns OK, but the grid is reloaded in
        ' every case to show any edits.
        If result = DialogResult.OK Then
            StartBackgroundSave()
        End If
        LoadItemGrid()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' A non-Nothing Tag marks a toolstrip item that is left out of the width sum, so unchecking
    ''' the option gives the components button a tag as well as hiding it.
    ''' </summary>
    Private Sub ResizeFormToFit(sender As System.Object, e As System.EventArgs) Handles ShowReloadingComponentDataToolStripMenuItem.Click
        SettingsAccessor.GetSettings().ShowReloadingComponentData = ShowReloadingComponentDataToolStripMenuItem.Checked
        tsbComponents.Tag = IIf(ShowReloadingComponentDataToolStripMenuItem.Checked, Nothing, ResourceLookup.GetString(618675598))
        tsbComponents.Visible = SettingsAccessor.GetSettings().ShowReloadingComponentData
        ToolStripSeparator8.Visible = SettingsAccessor.GetSettings().ShowReloadingComponentData

        ' Starts from the frame width outside the client area, e.g. a 16-pixel frame plus 600
        ' pixels of untagged items plus 20 gives a minimum width of 636.
        Dim minWidth As Integer = Me.Width - ClientSize.Width
        For Each item As ToolStripItem In mainToolStrip.Items
            If item.Tag Is Nothing Then
                minWidth += item.Width
            End If
        Next

        Me.MinimumSize = New Size(minWidth + 20, MinimumSize.Height)
        If Me.Width < MinimumSize.Width Then
            Me.Width = MinimumSize.Width
        End If
    End Sub
#End Region

#Region "Utility Methods"
    ''' <summary>
    ''' Builds one key per row, the value, then Chr(254), then the row's ID, sorts the keys, and
    ''' writes ranks 0, 1, 2 and so on back into the rows in sorted order.
    ''' </summary>
    Private Shared Sub ApplySortOrder(ByRef dt As DataTable, ByVal sortcolumn As String)
        'This procedure will set the sort order column according to the sortcolumn field
        'We do this so that we don't have to do multi-level sorts on the grid from code.
        Try

            Dim SortOrder As New List(Of String)
            For Each r As DataRow In dt.Rows
                ' Date columns are keyed by the parsed value's Ticks, with a failed parse leaving
                ' the default DateTime whose Ticks are 0.
                If sortcolumn.ToUpperInvariant.Contains("DATE") Then 'Handling dates is special
                    Dim d As New DateTime
                    If DateTime.TryParse(r(sortcolumn).ToString, d) = False Then
                        DateTime.TryParse(r(sortcolumn).ToString, BriteRenApp.BackupCulture, DateTimeStyles.AssumeLocal, d)
                    End If
                    SortOrder.Add(d.Ticks.ToString(CultureInfo.InvariantCulture) & Chr(254) & r("DB ID").ToString)
                Else
                    SortOrder.Add(r(sortcolumn).ToString & Chr(254) & r("DB ID").ToString)
                End If
            Next
            ' The order is whatever SortKeyComparer defines, and the ID after the separator is
            ' used afterwards to find each key's row.
            SortOrder.Sort(New SortKeyComparer)

            Dim i As Integer = 0

            For Each s As String In SortOrder
                Dim DataRow As DataRow = dt.Rows.Find(s.Split(Chr(254))(1))
                DataRow(SortOrderColumn) = i
                i += 1
                ' Accepting each row after its rank is written keeps the row marked unchanged.
                DataRow.AcceptChanges()

            Next

        Catch ex As Exception
            'We're not that concerned as to why we failed here.  If we did it would cause an app crash.. 
        End Try 'Apparently there can be cases where we get Null key errors

    End Sub
#End Region

    ''' <summary>
    ''' Disposes _components only on an explicit dispose, and the base Dispose runs in Finally so it
    ''' still runs if disposing the components throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
