Imports System.Globalization
Imports System.IO
Imports System.Windows.Forms
Imports Xunit

' The firearm, ammunition, accessory and maintenance editors, driven as a user would: the form is
' shown, tagged fields are filled and "Save and Close" is clicked. Needs a display (xvfb-run -a).
Public Class ItemEditorTests

    ''' <summary>
    ''' A fresh data set with the shipped attribute types, one caliber and two firearms.
    ''' </summary>
    Private Shared Sub Prepare()
        If Globals.Storage Is Nothing Then Globals.Storage = New FileSettingsStore()
        Dim data As New StorageDataSet()
        Globals.StorageData = data
        DataTableLoader.FillRowsFromResource(data.GetTable02(), Path.ChangeExtension(data.GetTable02().TableName, ResourceStrings.aap(618664502)))
        data.GetTable10().LoadDataRow(New Object() {".308 Win"}, True)
        data.AcceptChanges()
    End Sub

    Private Shared Function AddItem(ByVal name As String, ByVal kind As String, ByVal ParamArray attributes As String()) As Integer
        With Globals.StorageData
            Dim id As Integer = CInt(.GetTable03().LoadDataRow(New Object() {Nothing, name, kind}, True)(.GetTable03().IdColumn))
            For i As Integer = 0 To attributes.Length - 1 Step 2
                .GetTable01().LoadDataRow(New Object() {id, kind, attributes(i), attributes(i + 1)}, True)
            Next
            .AcceptChanges()
            Return id
        End With
    End Function

    Private Shared Function Attribute(ByVal id As Integer, ByVal kind As String, ByVal name As String) As String
        Dim row As StorageDataSet.AttributeRow = Globals.StorageData.GetTable01().FindAttributeRow(id, kind, name)
        Return If(row Is Nothing, Nothing, row.Value)
    End Function

    ''' <summary>
    ''' Shows the editor, lets the caller fill it, clicks Save and Close and returns the saved id.
    ''' </summary>
    Private Shared Function SaveThrough(Of T As Form)(ByVal form As T, ByVal fill As Action(Of T)) As Integer
        Using form
            form.Show()
            Application.DoEvents()
            fill(form)
            ' The WithEvents field is reached through its Friend property.
            DirectCast(form.GetType().GetProperty("ToolStripButton1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form), ToolStripButton).PerformClick()
            Assert.Equal(DialogResult.OK, form.DialogResult)
            Return CInt(CallByName(form, "Id", CallType.Get))
        End Using
    End Function

    <Fact>
    Public Sub FirearmIsCreatedWithItsAttributesAndNewListValues()
        Prepare()
        Dim id As Integer = SaveThrough(New FFirearm(),
            Sub(f)
                Assert.Equal(".308 Win", f.cboCaliber.GetItemText(f.cboCaliber.Items(0)))
                Assert.Equal(String.Empty, f.cboCaliber.Text)
                f.txtName.Text = "Deer rifle"
                f.txtModel.Text = "M70"
                f.cboCaliber.Text = "7mm-08"
                f.txtSerialNumber.Text = "G123"
            End Sub)
        Assert.True(id > 0)
        Dim item As StorageDataSet.ItemRow = Globals.StorageData.GetTable03().FindByID(id)
        Assert.Equal("Deer rifle", item.Name)
        Assert.Equal("firearm", item.ItemType)
        Assert.Equal("M70", Attribute(id, "firearm", "Model"))
        Assert.Equal("7mm-08", Attribute(id, "firearm", "Caliber"))
        Assert.Equal("G123", Attribute(id, "firearm", "Serial Number"))
        Assert.Equal(Today.ToString("d", AppStartup2.DateCulture), Attribute(id, "firearm", "Purchased on"))
        Assert.Null(Attribute(id, "firearm", "Notes"))
        Assert.NotNull(Globals.StorageData.GetTable10().Rows.Find("7mm-08"))
    End Sub

    <Fact>
    Public Sub AccessoryBlankValueDeletesStoredAttribute()
        Prepare()
        Dim id As Integer = AddItem("Scope", "accessory", "Model", "VX-3", "Quantity", "2")
        Dim saved As Integer = SaveThrough(New FAccessory() With {.Id = id},
            Sub(f)
                Assert.Equal("Scope", f.txtName.Text)
                Assert.Equal("VX-3", f.txtModel.Text)
                f.txtModel.Text = "  "
            End Sub)
        Assert.Equal(id, saved)
        Assert.Null(Attribute(id, "accessory", "Model"))
        Assert.Equal("2", Attribute(id, "accessory", "Quantity"))
    End Sub

    <Fact>
    Public Sub AmmunitionDuplicateGetsNewIdAndSameAttributes()
        Prepare()
        Dim id As Integer = AddItem("Box A", "ammunition", "Caliber", ".308 Win", "Quantity", "20", "Purchased on", "01/02/2020")
        Dim copy As Integer = SaveThrough(New FAmmunition() With {.Id = id, .Duplicate = True},
            Sub(f)
                Assert.Equal(String.Empty, f.txtName.Text)
                f.txtName.Text = "Box B"
            End Sub)
        Assert.NotEqual(id, copy)
        Assert.Equal("Box B", Globals.StorageData.GetTable03().FindByID(copy).Name)
        Assert.Equal("ammunition", Globals.StorageData.GetTable03().FindByID(copy).ItemType)
        Assert.Equal(".308 Win", Attribute(copy, "ammunition", "Caliber"))
        Assert.Equal("20", Attribute(copy, "ammunition", "Quantity"))
        Assert.Equal(Today.ToString("d", AppStartup2.DateCulture), Attribute(copy, "ammunition", "Purchased on"))
        Assert.Equal("Box A", Globals.StorageData.GetTable03().FindByID(id).Name)
        Assert.Equal("01/02/2020", Attribute(id, "ammunition", "Purchased on"))
    End Sub

    <Fact>
    Public Sub MaintenanceLinkIsStoredFromTheFirearmAndRebuiltOnSave()
        Prepare()
        Dim rifle As Integer = AddItem("Rifle", "firearm")
        Dim pistol As Integer = AddItem("Pistol", "firearm")
        Dim links As Func(Of Integer, StorageDataSet.ItemRelationshipRow()) =
            Function(m) Globals.StorageData.GetTable05().Select(String.Format(CultureInfo.InvariantCulture, "ParentItemID={0}", m)).Cast(Of StorageDataSet.ItemRelationshipRow)().ToArray()

        Dim id As Integer = SaveThrough(New FMaintenance(),
            Sub(f)
                f.txtName.Text = "Cleaning"
                f.cboAssociatedWithFirearm.Text = "Rifle"
                f.txtCost.Text = "5"
            End Sub)
        Assert.Equal("maintenance", Globals.StorageData.GetTable03().FindByID(id).ItemType)
        Assert.Equal("Rifle", Attribute(id, "maintenance", "Firearm"))
        Dim first As StorageDataSet.ItemRelationshipRow = Assert.Single(links(id))
        Assert.Equal(rifle, first.ID)
        Assert.Equal("maintenance", first.ChildItemType)

        SaveThrough(New FMaintenance() With {.Id = id},
            Sub(f)
                Assert.Same(Globals.StorageData.GetTable03().FindByID(rifle), f.cboAssociatedWithFirearm.SelectedItem)
                f.cboAssociatedWithFirearm.SelectedItem = Globals.StorageData.GetTable03().FindByID(pistol)
            End Sub)
        Assert.Equal(pistol, Assert.Single(links(id)).ID)
        Assert.Equal("Pistol", Attribute(id, "maintenance", "Firearm"))
    End Sub

End Class
