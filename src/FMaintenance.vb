''' <summary>
''' The maintenance editor. The load, save, report, lookup and help logic it shares with the other
''' item editors is in ItemEditor; this form keeps its event handlers, its lists and its firearm link.
''' </summary>
Public Class FMaintenance
    ''' <summary>
    ''' An ItemID of 0 means the item has not been saved yet.
    ''' </summary>
    Private ItemID As Integer = 0
    Private ItemType As Globals.tabletype = Globals.tabletype.maintenance

    ''' <summary>
    ''' FMain also builds this form only to walk the Tags of its controls, so nothing here may
    ''' touch the data.
    ''' </summary>
    Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' True to open the item with Id as a copy: Save then creates a new item.
    ''' </summary>
    Public Property Duplicate As Boolean

    Public Property Id() As Integer
        Get
            Return ItemID
        End Get
        Set(ByVal value As Integer)
            ItemID = value
            ' The filmstrip page follows the item id.
            Me.FilmstripWrapper1.PageIndex = value
        End Set
    End Property

    Private Sub FMaintenance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' For example, with Id 0 the title becomes "<product> - New Maintenance". A duplicate
        ' keeps its firearm.
        ItemEditor.LoadEditor(Me, ItemType, Me.Id, Me.Duplicate, Me.txtName, Me.DateControl1, Me.ToolTip1, AddressOf BindLists, AddressOf LoadFirearmLink)
        ' A duplicate keeps the loaded values but is saved as a new item.
        If Me.Duplicate Then Me.Id = 0
    End Sub

    ''' <summary>
    ''' Binds the list combos; ItemEditor.LoadEditor calls this while the form loads.
    ''' </summary>
    Private Sub BindLists()
        With Globals.StorageData
            ItemEditor.BindList(cboMaintenanceType, .GetListMaintenanceTypesTable())
            ItemEditor.BindList(cboPerformedBy, .GetPeopleTable())
            cboAssociatedWithFirearm.DataSource = .GetItemTable().Select(String.Format("[{0}]='firearm'", .GetItemTable().ItemTypeColumn.ColumnName))
            cboAssociatedWithFirearm.DisplayMember = "Name"
            cboAssociatedWithFirearm.ValueMember = "ID"
        End With
    End Sub

    ''' <summary>
    ''' Selects this record's firearm in the combo. The link is stored from the firearm's side:
    ''' ItemID (row.ID) is the firearm and ParentItemID (row.ChildID) is this record. It wins over
    ''' the stored name, which may be out of date after the firearm was renamed.
    ''' </summary>
    Private Sub LoadFirearmLink(ByVal id As Integer)
        For Each drRelationship As StorageDataSet.ItemRelationshipRow In Globals.StorageData.GetItemRelationshipTable().Select(LinkFilter(id))
            Dim drFirearm As StorageDataSet.ItemRow = Globals.StorageData.GetItemTable().FindByID(drRelationship.ID)
            If drFirearm IsNot Nothing AndAlso Me.cboAssociatedWithFirearm.Items.Contains(drFirearm) Then Me.cboAssociatedWithFirearm.SelectedItem = drFirearm
        Next
    End Sub

    ''' <summary>
    ''' The link is rebuilt from the form: this record's old link rows go, and the chosen firearm
    ''' gets a new one. FMain deletes a firearm's maintenance through these rows.
    ''' </summary>
    Private Sub SaveFirearmLink(ByVal id As Integer)
        For Each drRelationship As StorageDataSet.ItemRelationshipRow In Globals.StorageData.GetItemRelationshipTable().Select(LinkFilter(id))
            Globals.StorageData.GetItemRelationshipTable().RemoveItemRelationshipRow(drRelationship)
        Next
        Dim drFirearm As StorageDataSet.ItemRow = SelectedFirearm()
        If drFirearm IsNot Nothing Then
            Globals.StorageData.GetItemRelationshipTable().LoadDataRow(New Object() {drFirearm.ID, id, Globals.tabletype.maintenance.ToString}, LoadOption.OverwriteChanges)
        End If
    End Sub

    ''' <summary>
    ''' Selects the relationship rows that tie the record with this id to its firearm.
    ''' </summary>
    Private Shared Function LinkFilter(ByVal id As Integer) As String
        With Globals.StorageData.GetItemRelationshipTable()
            Return String.Format(Globalization.CultureInfo.InvariantCulture, "[{0}]={1} AND [{2}]='{3}'", .ChildIdColumn.ColumnName, id, .RelationshipTypeColumn.ColumnName, Globals.tabletype.maintenance.ToString)
        End With
    End Function

    ''' <summary>
    ''' The firearm chosen in the combo, or Nothing. Text typed to match a firearm's name also
    ''' counts when no list entry is selected.
    ''' </summary>
    Private Function SelectedFirearm() As StorageDataSet.ItemRow
        Dim text As String = Me.cboAssociatedWithFirearm.Text.Trim
        If text.Length = 0 Then Return Nothing
        Dim selected As StorageDataSet.ItemRow = TryCast(Me.cboAssociatedWithFirearm.SelectedItem, StorageDataSet.ItemRow)
        If selected IsNot Nothing AndAlso String.Equals(selected.Name, text, StringComparison.CurrentCultureIgnoreCase) Then Return selected
        For Each drFirearm As StorageDataSet.ItemRow In Me.cboAssociatedWithFirearm.Items
            If String.Equals(drFirearm.Name, text, StringComparison.CurrentCultureIgnoreCase) Then Return drFirearm
        Next
        Return Nothing
    End Function

    Private Sub ShowItemHelp(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click, Me.HelpRequested
        ItemEditor.ShowHelp(Me)
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ItemEditor.LookUp(Me, CType(sender, Button))
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ItemEditor.Save(Me, ItemType, ItemID, Me.txtName, AddressOf SaveFirearmLink)
        ' DialogResult is set before Close so the caller sees OK. Discard closes without it.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ItemEditor.ShowReport(Me, ItemType, Me.txtName)
    End Sub

End Class
