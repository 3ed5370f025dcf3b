' A dialog for choosing which columns appear for one table kind, and in what order. On load it
' lists that kind's saved column-listing rows, all checked, then adds that kind's attribute names
' not yet listed, unchecked. The two move buttons shift the selected entry one place and keep its
' check mark. OK replaces the kind's saved listing with the checked entries in their list order;
' Cancel writes nothing. SetTableKind must be called before the form loads, because both loading
' and saving filter on this kind.
Imports System.Globalization

Public Class FEditColumns

    ''' <summary>
    ''' Held as the enum value; it is turned into text for both row filters and for the ItemType of
    ''' saved rows.
    ''' </summary>
    Private tableKindValue As Globals.tabletype

    Friend Function GetTableKind() As Globals.tabletype
        Return Me.tableKindValue
    End Function

    Friend Sub SetTableKind(ByVal value As Globals.tabletype)
        Me.tableKindValue = value
    End Sub


    Private Sub FEditColumns_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim theseRows() As DataRow
        Dim thisRow As StorageDataSet.ColumnListingRow
        Dim columnCount As Integer
        Dim loop1 As Integer
        Dim theseRows2() As DataRow

        Me.Text = My.Application.Info.ProductName
        Me.Icon = ImageResources.GetIcon()

        ' Selects rows whose name column equals the kind, sorted by the column GetTypeColumn
        ' returns.
        theseRows = StorageData.GetColumnListingTable().Select(String.Format(CultureInfo.CurrentCulture, "[{0}] = '{1}'", StorageData.GetColumnListingTable().GetNameColumn().ColumnName, Me.GetTableKind()), StorageData.GetColumnListingTable().GetTypeColumn().ColumnName)
        For loop1 = 0 To theseRows.Length - 1
            thisRow = CType(theseRows(loop1), StorageDataSet.ColumnListingRow)
            Me.CheckedListBox1.Items.Add(thisRow.ColumnName)
        Next
        ' Entries that come from saved rows start checked, so pressing OK straight away keeps
        ' them.
        For columnCount = 0 To Me.CheckedListBox1.Items.Count - 1
            Me.CheckedListBox1.SetItemChecked(columnCount, True)
        Next

        theseRows2 = StorageData.GetAttributeTypeTable().Select(String.Format(CultureInfo.CurrentCulture, "ItemType = '{0}'", Me.GetTableKind()))
        For loop1 = 0 To theseRows2.Length - 1
            Dim thisRow2 As StorageDataSet.AttributeTypeRow
            thisRow2 = CType(theseRows2(loop1), StorageDataSet.AttributeTypeRow)
            ' Attributes that are already listed are skipped, so there are no duplicates; new ones
            ' stay unchecked until the user ticks them.
            If Not Me.CheckedListBox1.Items.Contains(thisRow2.Attribute) Then Me.CheckedListBox1.Items.Add(thisRow2.Attribute)
        Next
    End Sub
    Private Sub FEditColumns_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        BriteRenApp.ShowHelp(Me, "edit_columns_form")
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        SetColumnOrder()

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub SetColumnOrder()
        Dim theOrder As Integer

        'adjust itemOrder values
        Dim theseRows() As DataRow = StorageData.GetColumnListingTable().Select(String.Format(CultureInfo.CurrentCulture, "[{0}] = '{1}'", StorageData.GetColumnListingTable().GetNameColumn().ColumnName, Me.GetTableKind()), StorageData.GetColumnListingTable().GetTypeColumn().ColumnName)

        'first delete all rows
        Dim loop1 As Integer
        ' Every saved row for the kind is marked deleted first, so an unchecked entry simply gets
        ' no new row.
        For loop1 = 0 To theseRows.Length - 1
            CType(theseRows(loop1), StorageDataSet.ColumnListingRow).Delete()
        Next

        'now add back those needed
        theOrder = 100
        For Each str As Object In Me.CheckedListBox1.CheckedItems
            Dim thisRow As StorageDataSet.ColumnListingRow = StorageData.GetColumnListingTable().NewColumnListingRow
            thisRow.ItemType = Me.tableKindValue.ToString
            thisRow.ColumnName = str.ToString
            ' Order is stored as text, starting at 100 and rising by one per checked entry. For
            ' example, three checked entries get "100", "101" and "102", which sort as strings in
            ' list order.
            thisRow.Order = theOrder.ToString(CultureInfo.CurrentCulture).PadLeft(3, "0"c)
            theOrder += 1
            StorageData.GetColumnListingTable().AddColumnListingRow(thisRow)
        Next

        ' Commits both the deletions and the new rows in one step.
        StorageData.AcceptChanges()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not Me.CheckedListBox1.SelectedItem Is Nothing Then
            Dim selectedItem As String = Me.CheckedListBox1.SelectedItem.ToString
            ' The check state is read before Remove, because removing the entry loses it; it is
            ' set again at the new index.
            Dim checkState As Boolean = Me.CheckedListBox1.CheckedItems.Contains(selectedItem)
            Dim selectedIndex As Integer = Me.CheckedListBox1.Items.IndexOf(selectedItem)
            ' The top entry (index 0) has nowhere to move up to, so nothing happens.
            If selectedIndex <> 0 Then
                Me.CheckedListBox1.Items.Remove(selectedItem)
                Me.CheckedListBox1.Items.Insert(selectedIndex - 1, selectedItem)
                Me.CheckedListBox1.SetItemChecked(selectedIndex - 1, checkState)
                Me.CheckedListBox1.SelectedItem = selectedItem
                Me.CheckedListBox1.Focus()
            End If
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Not Me.CheckedListBox1.SelectedItem Is Nothing Then
            Dim selectedItem As String = Me.CheckedListBox1.SelectedItem.ToString
            Dim checkState As Boolean = Me.CheckedListBox1.CheckedItems.Contains(selectedItem)
            Dim selectedIndex As Integer = Me.CheckedListBox1.Items.IndexOf(selectedItem)
            ' The last entry cannot move down, so nothing happens.
            If selectedIndex <> Me.CheckedListBox1.Items.Count - 1 Then
                Me.CheckedListBox1.Items.Remove(selectedItem)
                Me.CheckedListBox1.Items.Insert(selectedIndex + 1, selectedItem)
                Me.CheckedListBox1.SetItemChecked(selectedIndex + 1, checkState)
                Me.CheckedListBox1.SelectedItem = selectedItem
                Me.CheckedListBox1.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the same help topic as the F1 handler.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        BriteRenApp.ShowHelp(Me, "edit_columns_form")
    End Sub
End Class
