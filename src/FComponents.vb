' A Windows Forms dialog that adds, edits or duplicates one stored component item. Each control's
' Tag names an attribute, and the form saves that control's text in the attribute rows for the
' item. A new item first asks FReloadingType for an item type. That type picks the manufacturer
' list and which fields stay on screen. An existing item reads its name and tagged values from
' StorageData and gets its type back from the "ItemType" attribute. Saving walks the same tagged
' controls to insert, update or delete attribute rows, and the report button copies them, in tab
' order, into a one-row table for FReport.
Imports System.Globalization

Public Class FComponents

    ''' <summary>
    ''' Zero means the item has not been saved yet; SaveItem replaces it with the new row's id.
    ''' </summary>
    Dim _id As Integer = 0
    Private adaptertype As tabletype = tabletype.components
    ''' <summary>
    ''' Starts as Brass but is overwritten by the type dialog for new items, or by LoadAndPopulate
    ''' for existing ones.
    ''' </summary>
    Dim ItemTypeType As FReloadingType.ItemType = FReloadingType.ItemType.Brass
    ''' <summary>
    ''' The form owns this font; SetWebsiteFont replaces it and disposes the previous one.
    ''' </summary>
    Private _websiteFont As Font

    ''' <summary>
    ''' When set before the form loads, the stored item's values are loaded, then Id is reset to 0
    ''' and the name is blanked, so saving inserts a new item.
    ''' </summary>
    Property Duplicate As Boolean = False

    Property Id As Integer
        Get
            Return _id
        End Get
        Set(value As Integer)
            _id = value
            ' Setting the property, unlike writing _id, also moves FilmstripWrapper1 to the page
            ' for that id.
            FilmstripWrapper1.PageIndex = value
        End Set
    End Property

    Private Sub FComponents_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Id is read before the Duplicate reset further down, so a copy is titled with "Edit" and
        ' later gets " Copy" appended.
        Me.Text = String.Format(CultureInfo.CurrentCulture, "{0} {1} {2}", My.Application.Info.ProductName, IIf(Id = 0, "Add", "Edit").ToString, Me.Text)
        Me.Icon = ImageResources.GetIcon()
        If Id = 0 Then
            Using frmItem = New FReloadingType
                frmItem.ShowDialog()
                If Not frmItem.DialogResult = DialogResult.OK Then
                    Me.Close()
                End If
                ItemTypeType = frmItem.SelectedItemType
                With StorageData
                    ' Each item type binds its own lookup table to the manufacturer combo.
                    Select Case ItemTypeType
                        Case FReloadingType.ItemType.Brass
                            cboManufacturer.DataSource = .GetListBrassManufacturersTable()
                        Case FReloadingType.ItemType.Bullets
                            cboManufacturer.DataSource = .GetListBulletManufacturersTable()
                        Case FReloadingType.ItemType.Lube
                            cboManufacturer.DataSource = .GetListLubesTable()
                        Case FReloadingType.ItemType.Misc
                            cboManufacturer.DataSource = .GetListMiscReloadingManufacturersTable()
                        Case FReloadingType.ItemType.Powder
                            cboManufacturer.DataSource = .GetListPowderTypesTable()
                        Case FReloadingType.ItemType.Primer
                            cboManufacturer.DataSource = .GetListPrimerTypesTable()
                        Case FReloadingType.ItemType.Wads
                            cboManufacturer.DataSource = .GetListWadManufacturersTable()
                    End Select
                End With
            End Using
        End If
        Using New WaitCursorScope(Me)
            ' First pass: any control whose tag matches an attribute type of this table type gets
            ' that type's tooltip; every combo is set to suggest from its list items and is
            ' cleared.
            For Each ctl As Control In GetSelfAndChildrenRecursive(Me)
                If Not ctl.Tag Is Nothing Then
                    Dim key As String = ctl.Tag.ToString()
                    Dim at As StorageDataSet.AttributeTypeRow = StorageData.GetAttributeTypeTable().FindByKeys(adaptertype.ToString(), key)
                    If Not at Is Nothing Then ToolTip1.SetToolTip(ctl, at.ToolTip)
                End If
                If ctl.GetType Is GetType(ComboBox) Then
                    Dim cbo As ComboBox = CType(ctl, ComboBox)
                    cbo.AutoCompleteMode = AutoCompleteMode.Suggest
                    cbo.AutoCompleteSource = AutoCompleteSource.ListItems
                    cbo.ValueMember = sConst.cField_Data_Name
                    cbo.SelectedIndex = -1
                End If
            Next

            With StorageData
                cboStorageLocation.DataSource = .GetListStorageLocationTable()
            End With

            ' The selection is cleared again here because cboStorageLocation was bound to its data
            ' after the first pass. The handlers turn autocomplete off while a list is open and
            ' back to SuggestAppend once it closes.
            For Each ctl As Control In GetSelfAndChildrenRecursive(Me)
                If ctl.GetType Is GetType(ComboBox) Then
                    Dim cboCurrent As ComboBox = CType(ctl, ComboBox)
                    cboCurrent.SelectedIndex = -1
                    AddHandler cboCurrent.DropDown, Sub(comboSender As Object, args As EventArgs) CType(comboSender, ComboBox).AutoCompleteMode = AutoCompleteMode.None
                    AddHandler cboCurrent.DropDownClosed, Sub(comboSender As Object, args As EventArgs) CType(comboSender, ComboBox).AutoCompleteMode = AutoCompleteMode.SuggestAppend
                End If
            Next

            ' Runs after the combo setup, so the loaded text is not wiped by the selection resets
            ' above.
            LoadDetails()

            ' An existing item's type is known only after LoadDetails, so the manufacturer list is
            ' bound here. The loaded text is kept and written back, because rebinding the data
            ' source changes the combo's text.
            If _id > 0 Then
                With StorageData
                    Dim sText As String = cboManufacturer.Text
                    Select Case ItemTypeType
                        Case FReloadingType.ItemType.Brass
                            cboManufacturer.DataSource = .GetListBrassManufacturersTable()
                        Case FReloadingType.ItemType.Bullets
                            cboManufacturer.DataSource = .GetListBulletManufacturersTable()
                        Case FReloadingType.ItemType.Lube
                            cboManufacturer.DataSource = .GetListLubesTable()
                        Case FReloadingType.ItemType.Misc
                            cboManufacturer.DataSource = .GetListMiscReloadingManufacturersTable()
                        Case FReloadingType.ItemType.Powder
                            cboManufacturer.DataSource = .GetListPowderTypesTable()
                        Case FReloadingType.ItemType.Primer
                            cboManufacturer.DataSource = .GetListPrimerTypesTable()
                        Case FReloadingType.ItemType.Wads
                            cboManufacturer.DataSource = .GetListWadManufacturersTable()
                    End Select
                    cboManufacturer.Text = sText
                End With
            End If

            ' Where these controls sit directly on the form, Remove takes them out of what
            ' GetSelfAndChildrenRecursive returns, so saving and the report skip their tags.
            ' Controls that are only hidden are still saved.
            Select Case ItemTypeType
                Case FReloadingType.ItemType.Brass
                    Label3.Text = "Material"
                    Controls.Remove(Label17)
                    Controls.Remove(txtGrain)
                Case FReloadingType.ItemType.Bullets
                    Label3.Text = "Bullet Type"
                Case FReloadingType.ItemType.Lube
                    Label3.Text = "Lube Type"
                    Label17.Visible = False
                    txtGrain.Visible = False
                    Label4.Visible = False
                    txtModel.Visible = False
                    Controls.Remove(Label17)
                    Controls.Remove(txtGrain)
                    Controls.Remove(Label4)
                    Controls.Remove(txtModel)
                Case FReloadingType.ItemType.Powder
                    Label3.Text = "Powder Type"
                    Label17.Visible = False
                    txtGrain.Visible = False
                    Label4.Visible = False
                    txtModel.Visible = False
                Case FReloadingType.ItemType.Primer
                    Label3.Text = "Primer Type"
                    Label17.Visible = False
                    txtGrain.Visible = False
                    Label4.Visible = False
                    txtModel.Visible = False
                Case FReloadingType.ItemType.Wads
                    Label3.Text = "Wads Type"
                    Label17.Visible = False
                    txtGrain.Visible = False
                Case FReloadingType.ItemType.Misc
            End Select

            ' Done after loading, so the copy keeps every attribute except the name; setting Id
            ' also moves the filmstrip to page 0.
            If Duplicate Then
                Id = 0
                txtName.Text = String.Empty
                Me.Text = Me.Text & " Copy"
            End If

            ' Called directly to style a website that was just loaded; the handler does not use
            ' its arguments.
            txtWebsite_Validating(Nothing, Nothing)
        End Using
    End Sub

    Private Sub btnSaveClose_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' Validate commits the focused control's edit, and runs its Validating handlers, before
        ' SaveItem reads the values.
        Validate()
        Application.DoEvents()
        Using New WaitCursorScope(Me)
            SaveItem()
        End Using
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Close()
    End Sub

    Private Sub LoadDetails()
        ' A new item has nothing stored, so its fields keep their blank defaults.
        If Not _id = 0 Then
            Dim dict As Dictionary(Of String, String) = LoadAndPopulate()
            For Each ctl As Control In GetSelfAndChildrenRecursive(Me)
                If Not ctl.Tag Is Nothing Then
                    ' Each tagged control is blanked first, so a tag with no stored attribute
                    ' shows as empty rather than keeping designer text.
                    ctl.Text = String.Empty
                    If dict.ContainsKey(ctl.Tag.ToString) Then
                        ' This matches the exact runtime type, so a subclass of TextBox or
                        ' ComboBox falls to Case Else, which also sets Text.
                        Select Case ctl.GetType
                            Case GetType(TextBox)
                                ctl.Text = dict(ctl.Tag.ToString)
                            Case GetType(ComboBox)
                                DirectCast(ctl, ComboBox).Text = dict(ctl.Tag.ToString)
                            Case Else
                                ctl.Text = dict(ctl.Tag.ToString)
                        End Select
                    End If
                End If
            Next
        End If
    End Sub

    Private Function LoadAndPopulate() As Dictionary(Of String, String)
        Dim returnvalue As New Dictionary(Of String, String)
        Dim drItem As StorageDataSet.ItemRow = StorageData.GetItemTable().FindByID(_id)
        txtName.Text = drItem.Name
        ' The filter reads, for example, "ItemId = 12". Values are keyed by attribute type, so two
        ' rows with the same type for one item would make Add throw.
        For Each dr As StorageDataSet.AttributeRow In StorageData.GetAttributeTable().Select(String.Format(CultureInfo.CurrentCulture, "ItemId = {0}", drItem.ID))
            returnvalue.Add(dr.AttributeType, dr.Value)
        Next
        ' SaveItem writes the "ItemType" attribute when it inserts an item. If an item lacks it,
        ' the dictionary lookup throws KeyNotFoundException.
        ItemTypeType = DirectCast([Enum].Parse(GetType(FReloadingType.ItemType), returnvalue("ItemType")), FReloadingType.ItemType)
        Return returnvalue
    End Function

    Private Sub SaveItem()
        If _id = 0 Then
            ' Nothing is passed for the id column, and the id the table gives the new row becomes
            ' _id. The item type is stored as its own attribute row so LoadAndPopulate can restore
            ' it.
            _id = CType(StorageData.GetItemTable().LoadDataRow(New Object() {Nothing, txtName.Text, adaptertype.ToString()}, True)(StorageData.GetItemTable().IdColumn), Integer)
            StorageData.GetAttributeTable().LoadDataRow(New Object() {_id, adaptertype.ToString(), "ItemType", ItemTypeType.ToString()}, True)
            BriteRenApp.LogMessage("New Component", Id.ToString(CultureInfo.InvariantCulture))
            ' Files added before the first save went to the strip's page 0; they move to the new id.
            Globals.Storage.RenameDirectory("0", Id.ToString(CultureInfo.InvariantCulture))
        Else
            StorageData.GetItemTable().FindByID(_id).Name = txtName.Text
        End If
        ' Only tags that are attribute types of this table are saved. An existing row is updated,
        ' or deleted when the text is blank or only spaces. A missing row is added only for
        ' non-blank text: a new "  " value adds nothing, while "  " over a stored value deletes
        ' it.
        For Each ctl As Control In GetSelfAndChildrenRecursive(Me)
            If Not ctl.Tag Is Nothing AndAlso Not String.IsNullOrEmpty(ctl.Tag.ToString) Then
                Dim sTag As String = ctl.Tag.ToString
                Dim sValue As String = ctl.Text
                If StorageData.GetAttributeTypeTable().FindByKeys(adaptertype.ToString, sTag) IsNot Nothing Then
                    Dim ar As StorageDataSet.AttributeRow = StorageData.GetAttributeTable().FindAttributeRow(_id, adaptertype.ToString, sTag)
                    If Not ar Is Nothing Then
                        If String.IsNullOrEmpty(sValue.Trim) Then
                            ar.Delete()
                        Else
                            ar.Value = sValue
                        End If
                    ElseIf Not String.IsNullOrEmpty(sValue.Trim) Then
                        StorageData.GetAttributeTable().LoadDataRow(New Object() {_id, adaptertype.ToString, sTag, sValue}, True)
                    End If
                    If ctl.GetType Is GetType(ComboBox) Then
                        Dim cbo As ComboBox = CType(ctl, ComboBox)
                        ' For combos bound to a DataTable subclass whose ToString starts with the
                        ' given prefix, a typed value not found by the table's primary key is
                        ' added, so the list offers it later.
                        If Not cbo.DataSource Is Nothing AndAlso cbo.DataSource.GetType.BaseType Is GetType(DataTable) And
                            Not String.IsNullOrEmpty(cbo.Text) And cbo.DataSource.ToString.StartsWith("ShotWorks Data.Item", StringComparison.OrdinalIgnoreCase) Then
                            Dim dTable As DataTable = CType(cbo.DataSource, DataTable)
                            If dTable.Rows.Find(sValue) Is Nothing Then
                                dTable.LoadDataRow(New Object() {sValue}, True)
                            End If
                        End If
                    End If
                End If
            End If
        Next
        ' Commits every pending change in StorageData at once, including the row deletions above.
        StorageData.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Returns every descendant of ctrl, depth-first, with each parent listed before its children;
    ''' ctrl itself is not in the list.
    ''' </summary>
    Private Function GetSelfAndChildrenRecursive(ctrl As Control) As List(Of Control)
        Dim returnList As New List(Of Control)
        For Each c As Control In ctrl.Controls
            returnList.Add(c)
            If c.Controls.Count > 0 Then returnList.AddRange(GetSelfAndChildrenRecursive(c))
        Next

        Return returnList
    End Function

    Private Sub txtWebsite_Validating(sender As Object, e As EventArgs) Handles txtWebsite.Validating
        Dim OK As Boolean
        Try
            Dim uriResult As Uri = New Uri(txtWebsite.Text)
            ' Both checks must pass. Text with no scheme, or empty text, makes the Uri constructor
            ' throw, and the Catch branch gives the same plain styling as a failed check.
            OK = uriResult.IsWellFormedOriginalString() And (uriResult.Scheme = Uri.UriSchemeHttp Or uriResult.Scheme = Uri.UriSchemeHttps)
            If OK Then
                txtWebsite.ForeColor = Color.Blue
                SetWebsiteFont(FontStyle.Underline)
                ToolTip1.SetToolTip(txtWebsite, "Double click link to open")
            Else
                txtWebsite.ForeColor = txtName.ForeColor
                SetWebsiteFont(FontStyle.Regular)
                ToolTip1.SetToolTip(txtWebsite, String.Empty)
            End If
        Catch ex As Exception
            txtWebsite.ForeColor = txtName.ForeColor
            SetWebsiteFont(FontStyle.Regular)
            ToolTip1.SetToolTip(txtWebsite, String.Empty)
        End Try
    End Sub

    Private Sub SetWebsiteFont(style As FontStyle)
        ' The old font is disposed only after the text box has the new one, so the control is
        ' never left holding a disposed font.
        Dim oldFont As Font = _websiteFont
        _websiteFont = New Font(txtWebsite.Font.Name, txtWebsite.Font.Size, style)
        txtWebsite.Font = _websiteFont
        If oldFont IsNot Nothing Then oldFont.Dispose()
    End Sub

    Private Sub txtWebsite_DoubleClick(sender As Object, e As EventArgs) Handles txtWebsite.DoubleClick
        Dim uriResult As Uri = Nothing
        ' TryCreate reports failure without throwing; only absolute http or https addresses are
        ' opened.
        If Uri.TryCreate(txtWebsite.Text, UriKind.Absolute, uriResult) AndAlso (uriResult.Scheme = Uri.UriSchemeHttp OrElse uriResult.Scheme = Uri.UriSchemeHttps) Then
            Process.Start(uriResult.AbsoluteUri)
        End If
    End Sub

    Private Sub OnHelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        BriteRenApp.ShowHelp(Me, "items.htm")
    End Sub

    Private Sub btnHelp_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        BriteRenApp.ShowHelp(Me, "items.htm")
    End Sub

    Private Sub btnChoose_Click(sender As Object, e As EventArgs) Handles Button2.Click, Button1.Click
        Using frmLookup = New FLookup
            ' The clicked button's tag names a target control, which Controls.Find locates
            ' anywhere in the form. That control's own tag becomes the lookup key, and the chosen
            ' result is written into its text.
            frmLookup.DataKeyName = Controls.Find(CType(sender, Control).Tag.ToString, True)(0).Tag.ToString
            If frmLookup.ShowDialog(Me) = DialogResult.OK Then
                Controls.Find(CType(sender, Control).Tag.ToString, True)(0).Text = frmLookup.DataResults
            End If
        End Using
    End Sub


    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        ' Builds a single-row table with Name and ItemType columns, then one column for each
        ' tagged control that is an attribute type of this table.
        Using dt As New DataTable
            With dt
                .Locale = CultureInfo.CurrentCulture
                .Columns.Add("Name")
                Dim nRow As DataRow = .NewRow
                nRow("Name") = txtName.Text
                .Columns.Add("ItemType")
                nRow("ItemType") = ItemTypeType.ToString
                Dim ctl As Control
                ' GetNextControl with forward set to True walks the tab order through nested
                ' containers, so the columns follow the form's tab sequence.
                ctl = GetNextControl(Me, True)
                Do Until ctl Is Nothing
                    If Not ctl.Tag Is Nothing AndAlso Not String.IsNullOrEmpty(ctl.Tag.ToString) AndAlso Not StorageData.GetAttributeTypeTable().FindByKeys(adaptertype.ToString, ctl.Tag.ToString) Is Nothing Then
                        ' If two controls carried the same tag, the second Columns.Add would throw
                        ' because column names must be unique.
                        .Columns.Add(ctl.Tag.ToString)
                        nRow(ctl.Tag.ToString) = ctl.Text
                    End If
                    ctl = GetNextControl(ctl, True)
                Loop
                .Rows.Add(nRow)
                Using frm As New FReport
                    frm.ReportDataTable = dt
                    ' The table type name is passed in proper case, for example "components"
                    ' becomes "Components".
                    frm.ItemType = StrConv(adaptertype.ToString, VbStrConv.ProperCase)
                    frm.ShowDialog()
                End Using
            End With
        End Using
    End Sub
End Class
