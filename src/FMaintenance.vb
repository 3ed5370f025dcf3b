Imports System.Globalization

Public Class FMaintenance
    ''' <summary>
    ''' An ItemID of 0 means the item has not been saved yet.
    ''' </summary>
    Private ItemID As Integer = 0
    Private ItemType As Globals.tabletype = Globals.tabletype.maintenance
    Private _Duplicate As Boolean = False

    ''' <summary>
    ''' FMain also builds this form only to walk the Tags of its controls, so nothing here may
    ''' touch the data.
    ''' </summary>
    Sub New()
        InitializeComponent()
    End Sub

    Public Property Duplicate() As Boolean
        Get
            Return _Duplicate
        End Get
        Set(value As Boolean)
            _Duplicate = value
        End Set
    End Property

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
        ' For example, with Id 0 the title becomes "<product> - New Maintenance".
        Me.Text = String.Format(CultureInfo.CurrentCulture, "{0} - {1} {2}", My.Application.Info.ProductName, IIf(Me.Id = 0, "New", "Update").ToString, Me.Text)
        Me.Icon = ImageResources.GetIcon3()
        Using New WaitCursorScope(Me)
            For Each oControl As Control In SearchInControls(Me)
                If oControl.Tag IsNot Nothing Then
                    Dim dr As StorageDataSet.AttributeTypeRow = Globals.StorageData.GetTable02().FindByKeys(ItemType.ToString, oControl.Tag.ToString)
                    If dr IsNot Nothing Then Me.ToolTip1.SetToolTip(oControl, dr.ToolTip)
                End If
                If oControl.GetType Is GetType(ComboBox) Then
                    Dim cboBox As ComboBox = CType(oControl, ComboBox)
                    cboBox.AutoCompleteMode = AutoCompleteMode.SuggestAppend
                    cboBox.AutoCompleteSource = AutoCompleteSource.ListItems
                End If
            Next

            ' Each list table is bound to one combo only, so no two combos share a currency
            ' manager.
            With Globals.StorageData
                BindList(cboMaintenanceType, .GetTable20())
                BindList(cboPerformedBy, .GetTable21())
                cboAssociatedWithFirearm.DataSource = .GetTable03().Select(String.Format("[{0}]='firearm'", .GetTable03().SecondTextColumn.ColumnName))
                cboAssociatedWithFirearm.DisplayMember = "Name"
                cboAssociatedWithFirearm.ValueMember = "ID"
            End With
            ' Binding a DataSource selects the first row, so the selection is cleared again.
            ' Autocomplete is off only while a list is open.
            For Each co As Control In SearchInControls(Me)
                If co.GetType Is GetType(ComboBox) Then
                    Dim cbo As ComboBox = CType(co, ComboBox)
                    cbo.SelectedIndex = -1
                    AddHandler cbo.DropDown, Sub(dropSender, dropArgs) DirectCast(dropSender, ComboBox).AutoCompleteMode = AutoCompleteMode.None
                    AddHandler cbo.DropDownClosed, Sub(closedSender, closedArgs) DirectCast(closedSender, ComboBox).AutoCompleteMode = AutoCompleteMode.SuggestAppend
                End If
            Next
            LoadInfo()
            ' LoadInfo must run while Id still points at the source item. With Id back at 0,
            ' SaveInfo creates a new item from the copied values.
            If Duplicate Then
                Me.Id = 0
                Me.txtName.Text = String.Empty
                Me.DateControl1.Text = String.Empty
                Me.Text = Me.Text & " (Duplicate)"
            End If
            ' New items and duplicates start with today's date; a duplicate keeps its firearm.
            If Me.Id = 0 AndAlso Me.DateControl1.Text.Length = 0 Then Me.DateControl1.SetDate(Today)
        End Using
    End Sub

    ''' <summary>
    ''' The list tables name their one column through a hidden id; sConst.cField_Data_Name is
    ''' that same key.
    ''' </summary>
    Private Shared Sub BindList(ByVal cbo As ComboBox, ByVal table As DataTable)
        cbo.DataSource = table
        cbo.DisplayMember = sConst.cField_Data_Name
        cbo.ValueMember = sConst.cField_Data_Name
    End Sub

    Private Sub LoadInfo()
        ' A new item has nothing stored to load.
        If ItemID = 0 Then Exit Sub
        Dim dAttributes As Dictionary(Of String, String) = LoadProperties()
        For Each oControl As Control In SearchInControls(Me)
            If oControl.Tag IsNot Nothing Then
                ' Every tagged control is cleared first, so a control with no stored attribute
                ' shows empty.
                oControl.Text = String.Empty
                If dAttributes.ContainsKey(oControl.Tag.ToString) Then oControl.Text = dAttributes(oControl.Tag.ToString)
            End If
        Next
        ' The link is stored from the firearm's side: ItemID (row.ID) is the firearm and
        ' ParentItemID (row.ChildID) is this record. It wins over the stored name, which may be
        ' out of date after the firearm was renamed.
        For Each drRelationship As StorageDataSet.ItemRelationshipRow In Globals.StorageData.GetTable05().Select(LinkFilter())
            Dim drFirearm As StorageDataSet.ItemRow = Globals.StorageData.GetTable03().FindByID(drRelationship.ID)
            If drFirearm IsNot Nothing AndAlso Me.cboAssociatedWithFirearm.Items.Contains(drFirearm) Then Me.cboAssociatedWithFirearm.SelectedItem = drFirearm
        Next
    End Sub

    ''' <summary>
    ''' Selects the relationship rows that tie this record to its firearm.
    ''' </summary>
    Private Function LinkFilter() As String
        With Globals.StorageData.GetTable05()
            Return String.Format(CultureInfo.InvariantCulture, "[{0}]={1} AND [{2}]='{3}'", .ItemTypeIdColumn.ColumnName, ItemID, .LabelColumn.ColumnName, Globals.tabletype.maintenance.ToString)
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

    Private Function LoadProperties() As Dictionary(Of String, String)
        Dim drItem As StorageDataSet.ItemRow = Globals.StorageData.GetTable03().FindByID(ItemID)
        ' The name is stored on the item row, not as an attribute.
        Me.txtName.Text = drItem.Name
        Dim dAttributes As New Dictionary(Of String, String)
        For Each drAttribute As StorageDataSet.AttributeRow In Globals.StorageData.GetTable01().Select(String.Format(CultureInfo.InvariantCulture, "ItemID={0}", drItem.ID))
            dAttributes(drAttribute.AttributeType) = drAttribute.Value
        Next
        Return dAttributes
    End Function

    Private Sub SaveInfo()
        If ItemID = 0 Then
            'This is a new item
            ItemID = CType(Globals.StorageData.GetTable03().LoadDataRow(New Object() {Nothing, Me.txtName.Text, ItemType.ToString}, True)(Globals.StorageData.GetTable03().IdColumn), Integer)
            AppStartup2.LogMessage("New maintenance", Id.ToString(CultureInfo.InvariantCulture))
            ' Files added before the first save went to the strip's page 0; they move to the new id.
            Globals.Storage.RenameDirectory("0", Id.ToString(CultureInfo.InvariantCulture))
        Else
            Globals.StorageData.GetTable03().FindByID(ItemID).Name = Me.txtName.Text
        End If

        ' The link is rebuilt from the form: this record's old link rows go, and the chosen
        ' firearm gets a new one. FMain deletes a firearm's maintenance through these rows.
        For Each drRelationship As StorageDataSet.ItemRelationshipRow In Globals.StorageData.GetTable05().Select(LinkFilter())
            Globals.StorageData.GetTable05().RemoveItemRelationshipRow(drRelationship)
        Next
        Dim drFirearm As StorageDataSet.ItemRow = SelectedFirearm()
        If drFirearm IsNot Nothing Then
            Globals.StorageData.GetTable05().LoadDataRow(New Object() {drFirearm.ID, Me.ItemID, Globals.tabletype.maintenance.ToString}, LoadOption.OverwriteChanges)
        End If

        'Update the item attributes table
        For Each oControl As Control In SearchInControls(Me)
            If oControl.Tag IsNot Nothing AndAlso Not String.IsNullOrEmpty(oControl.Tag.ToString) Then
                Dim strName As String = oControl.Tag.ToString
                Dim strValue As String = oControl.Text
                ' Only tags with an attribute type for this kind are stored; the lookup buttons'
                ' Tags name a control and are skipped here.
                If Globals.StorageData.GetTable02().FindByKeys(ItemType.ToString, strName) IsNot Nothing Then
                    Dim attr As StorageDataSet.AttributeRow = Globals.StorageData.GetTable01().FindAttributeRow(ItemID, ItemType.ToString, strName)
                    If String.IsNullOrEmpty(strValue.Trim) Then
                        ' A blank value removes an attribute that is already stored.
                        If attr IsNot Nothing Then attr.Delete()
                    ElseIf attr IsNot Nothing Then
                        attr.Value = strValue
                    Else
                        Globals.StorageData.GetTable01().LoadDataRow(New Object() {ItemID, ItemType.ToString, strName, strValue}, True)
                    End If
                    ' A value typed into a list combo is added to that list for next time.
                    If oControl.GetType Is GetType(ComboBox) Then
                        Dim list As DataTable = TryCast(CType(oControl, ComboBox).DataSource, DataTable)
                        If list IsNot Nothing AndAlso list.PrimaryKey.Length = 1 AndAlso Not String.IsNullOrEmpty(strValue.Trim) Then
                            If list.Rows.Find(strValue) Is Nothing Then list.LoadDataRow(New Object() {strValue}, True)
                        End If
                    End If
                End If
            End If
        Next
        Globals.StorageData.AcceptChanges()
    End Sub

    ''' <summary>
    ''' This walks depth-first and lists each parent before its children.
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
        AppStartup2.ShowHelp(Me, "items.htm")
    End Sub

    Private Sub FItem_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        AppStartup2.ShowHelp(Me, "items.htm")
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The button's Tag names the target control, and that control's Tag is the lookup key.
        Dim target As Control = Me.Controls.Find(CType(sender, Button).Tag.ToString, True)(0)
        Using FLook As New FLookup
            FLook.DataKeyName = target.Tag.ToString
            If FLook.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then target.Text = FLook.DataResults
        End Using
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Validate commits any edit still pending in the focused control before the values are
        ' read.
        Me.Validate()
        Application.DoEvents()
        Using New WaitCursorScope(Me)
            SaveInfo()
        End Using
        ' DialogResult is set before Close so the caller sees OK. Discard closes without it.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Using dt As New DataTable
            dt.Locale = CultureInfo.CurrentCulture
            dt.Columns.Add("Name")
            Dim dr As DataRow = dt.NewRow
            dr.Item("Name") = Me.txtName.Text
            ' Controls are visited in tab order. Only tagged controls with a known attribute type
            ' become columns.
            Dim ctl As Control = Me.GetNextControl(Me, True)
            Do While ctl IsNot Nothing
                If ctl.Tag IsNot Nothing AndAlso Not String.IsNullOrEmpty(ctl.Tag.ToString) AndAlso Globals.StorageData.GetTable02().FindByKeys(ItemType.ToString, ctl.Tag.ToString) IsNot Nothing Then
                    dt.Columns.Add(ctl.Tag.ToString)
                    dr.Item(ctl.Tag.ToString) = ctl.Text
                End If
                ctl = Me.GetNextControl(ctl, True)
            Loop
            dt.Rows.Add(dr)
            Using frp As New FReport
                frp.ReportDataTable = dt
                frp.ItemType = StrConv(ItemType.ToString, VbStrConv.ProperCase)
                frp.ShowDialog()
            End Using
        End Using
    End Sub

End Class
