''' <summary>
''' A Windows Forms editor for one target item, kept in the shared storage dataset. On load it adds
''' tooltips from attribute types, binds the lookup combo boxes and the accessory list, and then
''' fills the controls from the stored item when Id is nonzero. Any control whose Tag names a target
''' attribute type links the form to storage: LoadInfo copies stored values into such controls by
''' tag, and SaveInfo writes them back. SaveInfo also rebuilds the firearm, ammunition and accessory
''' relationship rows and then calls AcceptChanges. Duplicate must be set before the form loads;
''' SearchInControls gives every pass the flattened control tree.
''' </summary>
Public Class FTarget
    ''' <summary>
    ''' Zero marks an item not yet saved; SaveInfo replaces it with the id generated when the first
    ''' item row is added.
    ''' </summary>
    Private ItemID As Integer = 0
    ''' <summary>
    ''' Its enum name is the first key in every attribute-type lookup and is stored as the item type
    ''' of new rows.
    ''' </summary>
    Private ItemType As Globals.tabletype = Globals.tabletype.target
    Private _Duplicate As Boolean = False
    Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Read only in the Load handler, after LoadInfo, so it must be set before the form is shown.
    ''' </summary>
    Public Property Duplicate() As Boolean
        Get
            Return _Duplicate
        End Get
        Set(value As Boolean)
            _Duplicate = value
        End Set
    End Property
    ''' <summary>
    ''' The setter also moves the filmstrip to the page equal to the id, so setting 0 points it at
    ''' the page for unsaved items.
    ''' </summary>
    Public Property Id() As Integer
        Get
            Return ItemID
        End Get
        Set(ByVal value As Integer)
            ItemID = value
            Me.FilmstripWrapper1.PageIndex = value
        End Set
    End Property

    Private Sub FTarget_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' IIf evaluates both strings and returns Object, hence ToString; with Id 0 the caption
        ' becomes "product - New " followed by the designer caption.
        Me.Text = String.Format(Globalization.CultureInfo.CurrentCulture, "{0} - {1} {2}", My.Application.Info.ProductName, IIf(Me.Id = 0, "New", "Update").ToString, Me.Text)
        Me.Icon = ImageResources.GetIcon()
        Using dt As New WaitCursorScope(Me)
            For Each oControl As Control In SearchInControls(Me)
                If oControl.Tag IsNot Nothing Then
                    Dim strTag As String = oControl.Tag.ToString
                    ' The lookup uses the item type name and the tag; when no attribute type
                    ' matches, the control simply gets no tooltip.
                    Dim dr As StorageDataSet.AttributeTypeRow = Globals.StorageData.GetAttributeTypeTable().FindByKeys(ItemType.ToString, strTag)
                    If dr IsNot Nothing Then Me.ToolTip1.SetToolTip(oControl, dr.ToolTip)
                End If
                ' The exact type comparison skips controls derived from ComboBox.
                If oControl.GetType Is GetType(ComboBox) Then
                    Dim cboBox As ComboBox = CType(oControl, ComboBox)
                    cboBox.AutoCompleteMode = AutoCompleteMode.SuggestAppend
                    cboBox.AutoCompleteSource = AutoCompleteSource.ListItems
                    ' The firearm and ammunition combos get their ValueMember overwritten below
                    ' with "ID".
                    cboBox.ValueMember = sConst.cField_Data_Name
                    cboBox.SelectedIndex = -1
                End If
            Next

            With Globals.StorageData
                ' Select returns an array of item rows filtered on the item type column, so the
                ' list items are ItemRow objects, not strings.
                cboAssociatedWithFirearm.DataSource = .GetItemTable().Select(String.Format("[{0}]='firearm'", .GetItemTable().ItemTypeColumn.ColumnName))
                cboAssociatedWithFirearm.DisplayMember = "Name"
                cboAssociatedWithFirearm.ValueMember = "ID"
                cboAssociatedWithAmmo.DataSource = .GetItemTable().Select(String.Format("[{0}]='ammunition'", .GetItemTable().ItemTypeColumn.ColumnName))
                cboAssociatedWithAmmo.DisplayMember = "Name"
                cboAssociatedWithAmmo.ValueMember = "ID"
                clbAccessories.DataSource = .GetItemTable().Select(String.Format("[{0}]='accessory'", .GetItemTable().ItemTypeColumn.ColumnName))
                clbAccessories.DisplayMember = "Name"
                clbAccessories.ValueMember = "ID"
                cboAssignedTo.DataSource = .GetPeopleTable()
                ' Each direction combo gets its own DataView so that each has its own binding
                ' position; with the same table, changing one would move the other.
                cboFiringDirection.DataSource = New DataView(.GetListDirectionTable())
                cboLight.DataSource = .GetLightConditionsTable()
                cboWindDirection.DataSource = New DataView(.GetListDirectionTable())
                cboTargetType.DataSource = .GetListTargetTypesTable()
                cboLocation.DataSource = .GetListLocationsTable()
                cboRanking.DataSource = .GetListRankingTypesTable()
            End With
            ' Binding a DataSource selects the first row, so this second pass clears every combo
            ' again after binding.
            For Each co As Control In SearchInControls(Me)
                If co.GetType Is GetType(ComboBox) Then
                    Dim cbo As ComboBox = CType(co, ComboBox)
                    cbo.SelectedIndex = -1
                    ' Autocomplete is turned off while the list is dropped down and SuggestAppend
                    ' is restored when it closes.
                    AddHandler cbo.DropDown, Sub(dropSender, dropArgs)
                                                 Dim dcb As ComboBox = DirectCast(dropSender, ComboBox)
                                                 dcb.AutoCompleteMode = AutoCompleteMode.None
                                             End Sub
                    AddHandler cbo.DropDownClosed, Sub(closedSender, closedArgs)
                                                       Dim dcb As ComboBox = DirectCast(closedSender, ComboBox)
                                                       dcb.AutoCompleteMode = AutoCompleteMode.SuggestAppend
                                                   End Sub
                End If
            Next
            ' Stored values are loaded first, so a duplicate starts with the source item's fields
            ' before its identity is cleared.
            LoadInfo()
            If Duplicate Then
                'Make duplicate
                Me.Id = 0
                ' Clearing the date lets the check below stamp today's date on the copy.
                Me.DateControl1.Text = String.Empty
                Me.Text = Me.Text & " (Duplicate)"
            End If
            ' New items and duplicates get today's date; an existing item keeps its stored date
            ' unless that date is empty.
            If Me.DateControl1.Text = String.Empty Then Me.DateControl1.SetDate(Today)
        End Using
    End Sub

    Private Sub LoadInfo()
        ' New items have nothing stored, so the controls keep the state Load gave them.
        If ItemID = 0 Then Exit Sub
        Dim dAttributes As Dictionary(Of String, String) = LoadProperties()
        For Each oControl As Control In SearchInControls(Me)
            If oControl.Tag IsNot Nothing Then
                ' Every tagged control is blanked first, so a control with no stored attribute
                ' ends up empty, not stale.
                oControl.Text = String.Empty
                If dAttributes.ContainsKey(oControl.Tag.ToString) Then
                    ' Select Case True takes the first matching type test; every branch assigns
                    ' Text, and only the ComboBox branch casts first.
                    Select Case True
                        Case oControl.GetType Is GetType(TextBox)
                            oControl.Text = dAttributes(oControl.Tag.ToString)
                        Case oControl.GetType Is GetType(ComboBox)
                            CType(oControl, ComboBox).Text = dAttributes(oControl.Tag.ToString)
                        Case Else
                            oControl.Text = dAttributes(oControl.Tag.ToString)
                    End Select
                End If
            End If
        Next
    End Sub

    Private Function LoadProperties() As Dictionary(Of String, String)
        Dim drItem As StorageDataSet.ItemRow = Globals.StorageData.GetItemTable().FindByID(ItemID)
        Me.txtName.Text = drItem.Name 'Get the name
        Dim dAttributes As New Dictionary(Of String, String)
        'Get the attributes
        For Each drAttribute As StorageDataSet.AttributeRow In Globals.StorageData.GetAttributeTable().Select(String.Format(Globalization.CultureInfo.CurrentCulture, "ItemID={0}", drItem.ID))
            ' Dictionary.Add throws if two attribute rows for this item share the same attribute
            ' type.
            dAttributes.Add(drAttribute.AttributeType, drAttribute.Value)
        Next
        'Get the member ammunition, firearm, accessories.
        For Each drRelationship As StorageDataSet.ItemRelationshipRow In Globals.StorageData.GetItemRelationshipTable().Select(String.Format(Globalization.CultureInfo.CurrentCulture, "ItemID={0}", drItem.ID))
            Dim drItemRow As StorageDataSet.ItemRow = Globals.StorageData.GetItemTable().FindByID(drRelationship.ChildID)
            Select Case drRelationship.ChildItemType
                Case Globals.tabletype.firearm.ToString
                    If Me.cboAssociatedWithFirearm.Items.Contains(drItemRow.Name) Then
                        Me.cboAssociatedWithFirearm.Text = drItemRow.Name
                    Else
                        Me.cboAssociatedWithFirearm.Text = String.Empty
                    End If
                Case Globals.tabletype.ammunition.ToString
                    If Me.cboAssociatedWithAmmo.Items.Contains(drItemRow.Name) Then
                        Me.cboAssociatedWithAmmo.Text = drItemRow.Name
                    Else
                        Me.cboAssociatedWithAmmo.Text = String.Empty
                    End If
                Case Globals.tabletype.accessory.ToString
                    ' Contains compares row references; this works because the list was bound to
                    ' rows from the same item table.
                    If Me.clbAccessories.Items.Contains(drItemRow) Then
                        Me.clbAccessories.SetItemChecked(Me.clbAccessories.Items.IndexOf(drItemRow), True)
                    End If
            End Select
        Next
        Return dAttributes
    End Function

    Private Sub SaveInfo()
        'Save this item into the basic items table if necessary
        If ItemID = 0 Then
            'This is a new item
            ItemID = CType(Globals.StorageData.GetItemTable().LoadDataRow(New Object() {Nothing, Me.txtName.Text, ItemType.ToString}, True)(Globals.StorageData.GetItemTable().IdColumn), Integer)
            BriteRenApp.LogMessage("New target", Id.ToString(Globalization.CultureInfo.InvariantCulture))
            ' Files added before the first save went to the strip's page 0; they move to the new id.
            Globals.Storage.RenameDirectory("0", Id.ToString(Globalization.CultureInfo.InvariantCulture))
        Else
            'old item
            Globals.StorageData.GetItemTable().FindByID(ItemID).Name = Me.txtName.Text
        End If

        'Update the item relationships table
        Dim irs As DataRow() = Globals.StorageData.GetItemRelationshipTable().Select(String.Format(Globalization.CultureInfo.CurrentCulture, "ItemID={0}", ItemID))
        ' Every existing relationship of this item is removed first, so a cleared selection on the
        ' form also removes the stored link.
        For i As Integer = 0 To irs.Length - 1
            Dim dr As StorageDataSet.ItemRelationshipRow = CType(irs(i), StorageDataSet.ItemRelationshipRow)
            Globals.StorageData.GetItemRelationshipTable().RemoveItemRelationshipRow(dr)
        Next
        ' A link is added only when there is text and a bound value; typed text that matches no
        ' list row leaves SelectedValue Nothing and adds no link.
        If Not String.IsNullOrEmpty(cboAssociatedWithFirearm.Text) And cboAssociatedWithFirearm.SelectedValue IsNot Nothing Then
            Globals.StorageData.GetItemRelationshipTable().LoadDataRow(New Object() {Me.ItemID, cboAssociatedWithFirearm.SelectedValue, Globals.tabletype.firearm.ToString}, LoadOption.OverwriteChanges)
        End If
        If Not String.IsNullOrEmpty(cboAssociatedWithAmmo.Text) And cboAssociatedWithAmmo.SelectedValue IsNot Nothing Then
            Globals.StorageData.GetItemRelationshipTable().LoadDataRow(New Object() {Me.ItemID, cboAssociatedWithAmmo.SelectedValue, Globals.tabletype.ammunition.ToString}, LoadOption.OverwriteChanges)
        End If

        If clbAccessories.CheckedItems.Count > 0 Then
            For Each drItemRow As StorageDataSet.ItemRow In clbAccessories.CheckedItems
                ' CheckedItems holds the bound ItemRow objects, which is why each is read as an
                ' ItemRow for its ID.
                Globals.StorageData.GetItemRelationshipTable().LoadDataRow(New Object() {Me.ItemID, drItemRow.ID, Globals.tabletype.accessory.ToString}, LoadOption.OverwriteChanges)
            Next
        End If

        'Update the item attributes table
        For Each oControl As Control In SearchInControls(Me)
            If oControl.Tag IsNot Nothing AndAlso Not String.IsNullOrEmpty(oControl.Tag.ToString) Then
                Dim strName As String = oControl.Tag.ToString
                Dim strValue As String = oControl.Text
                ' Only tags that are attribute types of this item type are saved; any other tag is
                ' ignored.
                Dim attributes As StorageDataSet.AttributeTypeRow = Globals.StorageData.GetAttributeTypeTable().FindByKeys(ItemType.ToString, strName)
                If attributes IsNot Nothing Then
                    Dim attr As StorageDataSet.AttributeRow = Globals.StorageData.GetAttributeTable().FindAttributeRow(ItemID, ItemType.ToString, strName)
                    If attr IsNot Nothing Then
                        ' A blank or whitespace-only value deletes the stored attribute, and no
                        ' row is ever created for one.
                        If String.IsNullOrEmpty(strValue.Trim) Then
                            attr.Delete()
                        Else
                            attr.Value = strValue
                        End If
                    ElseIf Not String.IsNullOrEmpty(strValue.Trim) Then
                        ' The values follow the attribute table's column order: item id, item
                        ' type, attribute name, value.
                        Globals.StorageData.GetAttributeTable().LoadDataRow(New Object() {ItemID, ItemType.ToString, strName, strValue}, True)
                    End If
                    If oControl.GetType Is GetType(ComboBox) Then
                        Dim cboBox As ComboBox = CType(oControl, ComboBox)
                        ' DataTable.ToString returns the table name, so only typed tables whose
                        ' name starts with "Items" qualify; a typed value missing from such a
                        ' table is added as a new one-column row.
                        If cboBox.DataSource IsNot Nothing AndAlso cboBox.DataSource.GetType.BaseType Is GetType(DataTable) And Not String.IsNullOrEmpty(cboBox.Text) And (cboBox.DataSource.ToString.StartsWith("Items", StringComparison.OrdinalIgnoreCase)) Then
                            If CType(cboBox.DataSource, DataTable).Rows.Find(strValue) Is Nothing Then CType(cboBox.DataSource, DataTable).LoadDataRow(New Object() {strValue}, True)
                        End If
                    End If
                End If
            End If
        Next
        ' Commits every pending change in the shared dataset, including the relationship and
        ' attribute rows removed above.
        Globals.StorageData.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Depth-first, with each parent listed before its children, so controls inside containers are
    ''' included.
    ''' </summary>
    Private Function SearchInControls(ByVal parent As Control) As List(Of Control)
        Dim result As New List(Of Control)
        For Each curControl As Control In parent.Controls
            result.Add(curControl)
            If curControl.Controls.Count > 0 Then result.AddRange(SearchInControls(curControl))
        Next
        Return result
    End Function

    Private Sub ToolStripButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        BriteRenApp.ShowHelp(Me, "target.htm")
    End Sub

    Private Sub FItem_HelpRequested( _
    ByVal sender As Object, _
    ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        BriteRenApp.ShowHelp(Me, "target.htm")
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim FLook As New FLookup
        Try
            ' The button's Tag names a target control, found anywhere on the form; that control's
            ' own Tag is the lookup key, and on OK the result replaces its text.
            FLook.DataKeyName = Me.Controls.Find(CType(sender, Button).Tag.ToString, True)(0).Tag.ToString
            If FLook.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then Me.Controls.Find(CType(sender, Button).Tag.ToString, True)(0).Text = FLook.DataResults
        Finally
            If FLook IsNot Nothing Then FLook.Dispose()
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Validate pushes the focused control's pending edit into its value before SaveInfo reads
        ' the controls.
        Me.Validate()
        Application.DoEvents()
        Using button As New WaitCursorScope(Me)
            SaveInfo()
        End Using
        ' Callers can check for OK to tell whether a save happened.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Close()
    End Sub

    Private Sub ReportToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim dt As New DataTable
        Try
            dt.Locale = Globalization.CultureInfo.CurrentCulture
            'Build the datatable
            dt.Columns.Add("Name")
            Dim dr As DataRow = dt.NewRow
            dr.Item("Name") = Me.txtName.Text
            ' GetNextControl walks the tab order from the form, descending into containers, to add
            ' one column per tagged attribute control.
            Dim txtBox As Control = Me.GetNextControl(Me, True)
            Do While txtBox IsNot Nothing
                If txtBox.Tag IsNot Nothing AndAlso Not String.IsNullOrEmpty(txtBox.Tag.ToString) AndAlso Globals.StorageData.GetAttributeTypeTable().FindByKeys(ItemType.ToString, txtBox.Tag.ToString) IsNot Nothing Then
                    ' Columns.Add throws if two controls share a tag or a tag is "Name", because
                    ' column names must be unique.
                    dt.Columns.Add(txtBox.Tag.ToString)
                    dr.Item(txtBox.Tag.ToString) = txtBox.Text
                End If
                txtBox = Me.GetNextControl(txtBox, True)
            Loop
            dt.Rows.Add(dr)
            'Give it to reports
            Using frp As New FReport
                frp.ReportDataTable = dt
                ' ProperCase turns the enum name, for example "target", into "Target" for the
                ' report.
                frp.ItemType = StrConv(ItemType.ToString, VbStrConv.ProperCase)
                frp.ShowDialog()
            End Using
        Finally
            If dt IsNot Nothing Then dt.Dispose()
        End Try
    End Sub

End Class
