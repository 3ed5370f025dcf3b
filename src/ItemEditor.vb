''' <summary>
''' The logic the accessory, ammunition, firearm and maintenance editors share: loading an item into
''' the form, saving the form's name and attributes, the one-item report, the list lookup and help.
''' </summary>
''' <remarks>
''' Each editor keeps its own event handlers (its designer declares the controls they handle), its
''' list bindings and, for maintenance, its firearm link, and passes itself, its item type, its id
''' and its name box in. A tagged control whose Tag is an attribute type of the editor's item type
''' holds that attribute; a lookup button's Tag names a control instead.
''' </remarks>
Friend NotInheritable Class ItemEditor

    ''' <summary>
    ''' The help page of all item editors.
    ''' </summary>
    Private Const HelpPage As String = "items.htm"

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Runs an editor's Load: title and icon, tooltips and autocomplete, the lists, the stored
    ''' values and, for a duplicate, the clearing of what the copy does not keep.
    ''' </summary>
    ''' <param name="form">The editor; its Text is the designer's title, such as "Accessory".</param>
    ''' <param name="itemId">The editor's Id: 0 for a new item, otherwise the item to load.</param>
    ''' <param name="duplicate">True to load the item as a copy that is saved as a new item.</param>
    ''' <param name="bindLists">Binds the editor's list combos. It runs after the combos get
    ''' autocomplete and before their first row is unselected again.</param>
    ''' <param name="loadLinks">Nothing, or loads what the editor stores outside the attributes. It
    ''' runs for a stored item only, after its attributes are shown, and gets its id.</param>
    Friend Shared Sub LoadEditor(ByVal form As Form, ByVal itemType As Globals.tabletype, ByVal itemId As Integer, ByVal duplicate As Boolean,
                                      ByVal nameBox As TextBox, ByVal dateBox As DateControl, ByVal toolTip As ToolTip,
                                      ByVal bindLists As Action, Optional ByVal loadLinks As Action(Of Integer) = Nothing)
        form.Text = String.Format(Globalization.CultureInfo.CurrentCulture, "{0} - {1} {2}", My.Application.Info.ProductName, IIf(itemId = 0, "New", "Update").ToString, form.Text)
        form.Icon = ImageResources.GetIcon()
        Using New WaitCursorScope(form)
            For Each oControl As Control In SearchInControls(form)
                If oControl.Tag IsNot Nothing Then
                    Dim dr As StorageDataSet.AttributeTypeRow = Globals.StorageData.GetAttributeTypeTable().FindByKeys(itemType.ToString, oControl.Tag.ToString)
                    If dr IsNot Nothing Then toolTip.SetToolTip(oControl, dr.ToolTip)
                End If
                If oControl.GetType Is GetType(ComboBox) Then
                    Dim cboBox As ComboBox = CType(oControl, ComboBox)
                    cboBox.AutoCompleteMode = AutoCompleteMode.SuggestAppend
                    cboBox.AutoCompleteSource = AutoCompleteSource.ListItems
                End If
            Next

            ' Each list table is bound to one combo only, so no two combos share a currency
            ' manager.
            bindLists()
            ' Binding a DataSource selects the first row, so the selection is cleared again.
            ' Autocomplete is off only while a list is open.
            For Each co As Control In SearchInControls(form)
                If co.GetType Is GetType(ComboBox) Then
                    Dim cbo As ComboBox = CType(co, ComboBox)
                    cbo.SelectedIndex = -1
                    AddHandler cbo.DropDown, Sub(dropSender, dropArgs) DirectCast(dropSender, ComboBox).AutoCompleteMode = AutoCompleteMode.None
                    AddHandler cbo.DropDownClosed, Sub(closedSender, closedArgs) DirectCast(closedSender, ComboBox).AutoCompleteMode = AutoCompleteMode.SuggestAppend
                End If
            Next
            LoadInfo(form, itemId, nameBox, loadLinks)
            ' The values must load while the id still points at the source item. With the id back
            ' at 0, Save creates a new item from the copied values.
            If duplicate Then
                itemId = 0
                nameBox.Text = String.Empty
                dateBox.Text = String.Empty
                form.Text = form.Text & " (Duplicate)"
            End If
            ' New items and duplicates start with today's date.
            If itemId = 0 AndAlso dateBox.Text.Length = 0 Then dateBox.SetDate(Today)
        End Using
    End Sub

    ''' <summary>
    ''' The list tables name their one column through a hidden id; sConst.cField_Data_Name is
    ''' that same key.
    ''' </summary>
    Friend Shared Sub BindList(ByVal cbo As ComboBox, ByVal table As DataTable)
        cbo.DataSource = table
        cbo.DisplayMember = sConst.cField_Data_Name
        cbo.ValueMember = sConst.cField_Data_Name
    End Sub

    Private Shared Sub LoadInfo(ByVal form As Form, ByVal itemId As Integer, ByVal nameBox As TextBox, ByVal loadLinks As Action(Of Integer))
        ' A new item has nothing stored to load.
        If itemId = 0 Then Exit Sub
        Dim dAttributes As Dictionary(Of String, String) = LoadProperties(itemId, nameBox)
        For Each oControl As Control In SearchInControls(form)
            If oControl.Tag IsNot Nothing Then
                ' Every tagged control is cleared first, so a control with no stored attribute
                ' shows empty.
                oControl.Text = String.Empty
                If dAttributes.ContainsKey(oControl.Tag.ToString) Then oControl.Text = dAttributes(oControl.Tag.ToString)
            End If
        Next
        If loadLinks IsNot Nothing Then loadLinks(itemId)
    End Sub

    Private Shared Function LoadProperties(ByVal itemId As Integer, ByVal nameBox As TextBox) As Dictionary(Of String, String)
        Dim drItem As StorageDataSet.ItemRow = Globals.StorageData.GetItemTable().FindByID(itemId)
        ' The name is stored on the item row, not as an attribute.
        nameBox.Text = drItem.Name
        Dim dAttributes As New Dictionary(Of String, String)
        For Each drAttribute As StorageDataSet.AttributeRow In Globals.StorageData.GetAttributeTable().Select(String.Format(Globalization.CultureInfo.InvariantCulture, "ItemID={0}", drItem.ID))
            dAttributes(drAttribute.AttributeType) = drAttribute.Value
        Next
        Return dAttributes
    End Function

    ''' <summary>
    ''' Runs an editor's Save: commits any edit still pending, then stores the name, the links and
    ''' the attributes. The caller closes the form.
    ''' </summary>
    ''' <param name="itemId">The editor's id field: 0 for a new item. A new item's id is written to
    ''' it as soon as the item row exists.</param>
    ''' <param name="saveLinks">Nothing, or stores what the editor keeps outside the attributes. It
    ''' gets the saved item's id and runs before the attributes are stored.</param>
    Friend Shared Sub Save(ByVal form As Form, ByVal itemType As Globals.tabletype, ByRef itemId As Integer, ByVal nameBox As TextBox,
                           Optional ByVal saveLinks As Action(Of Integer) = Nothing)
        ' Validate commits any edit still pending in the focused control before the values are
        ' read.
        form.Validate()
        Application.DoEvents()
        Using New WaitCursorScope(form)
            SaveInfo(form, itemType, itemId, nameBox, saveLinks)
        End Using
    End Sub

    Private Shared Sub SaveInfo(ByVal form As Form, ByVal itemType As Globals.tabletype, ByRef itemId As Integer, ByVal nameBox As TextBox, ByVal saveLinks As Action(Of Integer))
        If itemId = 0 Then
            'This is a new item
            itemId = CType(Globals.StorageData.GetItemTable().LoadDataRow(New Object() {Nothing, nameBox.Text, itemType.ToString}, True)(Globals.StorageData.GetItemTable().IdColumn), Integer)
            ' For example "New accessory".
            BriteRenApp.LogMessage("New " & itemType.ToString, itemId.ToString(Globalization.CultureInfo.InvariantCulture))
            ' Files added before the first save went to the strip's page 0; they move to the new id.
            Globals.Storage.RenameDirectory("0", itemId.ToString(Globalization.CultureInfo.InvariantCulture))
        Else
            Globals.StorageData.GetItemTable().FindByID(itemId).Name = nameBox.Text
        End If
        If saveLinks IsNot Nothing Then saveLinks(itemId)

        'Update the item attributes table
        For Each oControl As Control In SearchInControls(form)
            If oControl.Tag IsNot Nothing AndAlso Not String.IsNullOrEmpty(oControl.Tag.ToString) Then
                Dim strName As String = oControl.Tag.ToString
                Dim strValue As String = oControl.Text
                ' Only tags with an attribute type for this kind are stored; the lookup buttons'
                ' Tags name a control and are skipped here.
                If Globals.StorageData.GetAttributeTypeTable().FindByKeys(itemType.ToString, strName) IsNot Nothing Then
                    Dim attr As StorageDataSet.AttributeRow = Globals.StorageData.GetAttributeTable().FindAttributeRow(itemId, itemType.ToString, strName)
                    If String.IsNullOrEmpty(strValue.Trim) Then
                        ' A blank value removes an attribute that is already stored.
                        If attr IsNot Nothing Then attr.Delete()
                    ElseIf attr IsNot Nothing Then
                        attr.Value = strValue
                    Else
                        Globals.StorageData.GetAttributeTable().LoadDataRow(New Object() {itemId, itemType.ToString, strName, strValue}, True)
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
    ''' Shows the editor's item, as the form holds it now, in a one-row report.
    ''' </summary>
    Friend Shared Sub ShowReport(ByVal form As Form, ByVal itemType As Globals.tabletype, ByVal nameBox As TextBox)
        Using dt As New DataTable
            dt.Locale = Globalization.CultureInfo.CurrentCulture
            dt.Columns.Add("Name")
            Dim dr As DataRow = dt.NewRow
            dr.Item("Name") = nameBox.Text
            ' Controls are visited in tab order. Only tagged controls with a known attribute type
            ' become columns.
            Dim ctl As Control = form.GetNextControl(form, True)
            Do While ctl IsNot Nothing
                If ctl.Tag IsNot Nothing AndAlso Not String.IsNullOrEmpty(ctl.Tag.ToString) AndAlso Globals.StorageData.GetAttributeTypeTable().FindByKeys(itemType.ToString, ctl.Tag.ToString) IsNot Nothing Then
                    dt.Columns.Add(ctl.Tag.ToString)
                    dr.Item(ctl.Tag.ToString) = ctl.Text
                End If
                ctl = form.GetNextControl(ctl, True)
            Loop
            dt.Rows.Add(dr)
            Using frp As New FReport
                frp.ReportDataTable = dt
                frp.ItemType = StrConv(itemType.ToString, VbStrConv.ProperCase)
                frp.ShowDialog()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Lets the user pick a list value for the control a lookup button belongs to.
    ''' </summary>
    ''' <param name="button">The lookup button. Its Tag names the target control, and that
    ''' control's Tag is the lookup key.</param>
    Friend Shared Sub LookUp(ByVal form As Form, ByVal button As Button)
        Dim target As Control = form.Controls.Find(button.Tag.ToString, True)(0)
        Using FLook As New FLookup
            FLook.DataKeyName = target.Tag.ToString
            If FLook.ShowDialog(form) = DialogResult.OK Then target.Text = FLook.DataResults
        End Using
    End Sub

    Friend Shared Sub ShowHelp(ByVal form As Form)
        BriteRenApp.ShowHelp(form, HelpPage)
    End Sub

    ''' <summary>
    ''' This walks depth-first and lists each parent before its children.
    ''' </summary>
    Private Shared Function SearchInControls(ByVal parent As Control) As List(Of Control)
        Dim result As New List(Of Control)
        For Each curControl As Control In parent.Controls
            result.Add(curControl)
            If curControl.Controls.Count > 0 Then result.AddRange(SearchInControls(curControl))
        Next
        Return result
    End Function

End Class
