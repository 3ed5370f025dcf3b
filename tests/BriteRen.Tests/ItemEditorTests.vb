Imports System.Globalization
Imports System.Windows.Forms
Imports Xunit

' The firearm, ammunition, accessory and maintenance editors, driven as a user would: the form is
' shown, tagged fields are filled and "Save and Close" is clicked. Needs a display (xvfb-run -a).
Public Class ItemEditorTests

    ''' <summary>
    ''' A fresh store and data set with the shipped attribute types, plus one caliber.
    ''' </summary>
    Private Shared Sub Prepare()
        ' LoadDataRow with True accepts the new caliber row at once. AcceptChanges then marks the
        ' whole set unchanged, so the editor's save is the only pending change.
        TestEnvironment.Reset()
        Globals.StorageData.GetCalibersTable().LoadDataRow(New Object() {".308 Win"}, True)
        Globals.StorageData.AcceptChanges()
    End Sub

    Private Shared Function Attribute(ByVal id As Integer, ByVal kind As String, ByVal name As String) As String
        ' Looks the attribute up by item id, kind and name. It returns Nothing when absent, so
        ' tests can assert that a value was not stored.
        Dim row As StorageDataSet.AttributeRow = Globals.StorageData.GetAttributeTable().FindAttributeRow(id, kind, name)
        Return If(row Is Nothing, Nothing, row.Value)
    End Function

    ''' <summary>
    ''' Shows the editor, lets the caller fill it, clicks Save and Close and returns the saved id.
    ''' </summary>
    Private Shared Function SaveThrough(Of T As Form)(ByVal form As T, ByVal fill As Action(Of T)) As Integer
        ' Using disposes the editor even when an assertion fails.
        Using form
            form.Show()
            ' DoEvents lets the form's load run before the fields are filled.
            Application.DoEvents()
            fill(form)
            TestEnvironment.Click(form, "Save and Close")
            ' Save and Close sets DialogResult to OK when the save went through.
            Assert.Equal(DialogResult.OK, form.DialogResult)
            ' Id is read late-bound, because T is only known to be a Form.
            Return CInt(CallByName(form, "Id", CallType.Get))
        End Using
    End Function

    <Fact>
    Public Sub FirearmIsCreatedWithItsAttributesAndNewListValues()
        Prepare()
        Dim id As Integer = SaveThrough(New FFirearm(),
            Sub(f)
                ' The list shows its names, not the row objects.
                Assert.True(f.cboCaliber.FindStringExact(".308 Win") >= 0)
                ' The caliber box starts empty although the list holds an entry.
                Assert.Equal(String.Empty, f.cboCaliber.Text)
                f.txtName.Text = "Deer rifle"
                f.txtModel.Text = "M70"
                ' A caliber that is not in the list is typed in. The save stores it as an
                ' attribute and adds it to the calibers table, which the last assertion checks by
                ' primary key.
                f.cboCaliber.Text = "6.5 Test Magnum"
                f.txtSerialNumber.Text = "G123"
            End Sub)
        Assert.True(id > 0)
        Dim item As StorageDataSet.ItemRow = Globals.StorageData.GetItemTable().FindByID(id)
        Assert.Equal("Deer rifle", item.Name)
        Assert.Equal("firearm", item.ItemType)
        Assert.Equal("M70", Attribute(id, "firearm", "Model"))
        Assert.Equal("6.5 Test Magnum", Attribute(id, "firearm", "Caliber"))
        Assert.Equal("G123", Attribute(id, "firearm", "Serial Number"))
        ' Purchased on defaults to today, as a short date ("d") in the program's date culture.
        Assert.Equal(Today.ToString("d", BriteRenApp.DateCulture), Attribute(id, "firearm", "Purchased on"))
        ' Notes was left blank, so no attribute row exists.
        Assert.Null(Attribute(id, "firearm", "Notes"))
        Assert.NotNull(Globals.StorageData.GetCalibersTable().Rows.Find("6.5 Test Magnum"))
    End Sub

    <Fact>
    Public Sub AccessoryBlankValueDeletesStoredAttribute()
        Prepare()
        ' The arguments after the item name pair attribute names with values.
        Dim id As Integer = AddItem("accessory", "Scope", "Model", "VX-3", "Quantity", "2")
        Dim saved As Integer = SaveThrough(New FAccessory() With {.Id = id},
            Sub(f)
                Assert.Equal("Scope", f.txtName.Text)
                Assert.Equal("VX-3", f.txtModel.Text)
                ' Whitespace only counts as blank: the stored Model row is deleted while Quantity
                ' stays.
                f.txtModel.Text = "  "
            End Sub)
        Assert.Equal(id, saved)
        Assert.Null(Attribute(id, "accessory", "Model"))
        Assert.Equal("2", Attribute(id, "accessory", "Quantity"))
    End Sub

    <Fact>
    Public Sub AmmunitionDuplicateGetsNewIdAndSameAttributes()
        Prepare()
        Dim id As Integer = AddItem("ammunition", "Box A", "Caliber", ".308 Win", "Quantity", "20", "Purchased on", "01/02/2020")
        ' Duplicate loads the attributes of item id but saves them under a new id, with the name
        ' box cleared.
        Dim copy As Integer = SaveThrough(New FAmmunition() With {.Id = id, .Duplicate = True},
            Sub(f)
                Assert.Equal(String.Empty, f.txtName.Text)
                f.txtName.Text = "Box B"
            End Sub)
        Assert.NotEqual(id, copy)
        Assert.Equal("Box B", Globals.StorageData.GetItemTable().FindByID(copy).Name)
        Assert.Equal("ammunition", Globals.StorageData.GetItemTable().FindByID(copy).ItemType)
        Assert.Equal(".308 Win", Attribute(copy, "ammunition", "Caliber"))
        Assert.Equal("20", Attribute(copy, "ammunition", "Quantity"))
        ' The copy's purchase date is today, not the source's 01/02/2020, which stays on the
        ' original.
        Assert.Equal(Today.ToString("d", BriteRenApp.DateCulture), Attribute(copy, "ammunition", "Purchased on"))
        Assert.Equal("Box A", Globals.StorageData.GetItemTable().FindByID(id).Name)
        Assert.Equal("01/02/2020", Attribute(id, "ammunition", "Purchased on"))
    End Sub

    <Fact>
    Public Sub MaintenanceLinkIsStoredFromTheFirearmAndRebuiltOnSave()
        Prepare()
        Dim rifle As Integer = AddItem("firearm", "Rifle")
        Dim pistol As Integer = AddItem("firearm", "Pistol")
        ' Selects the relationship rows whose ParentItemID is the maintenance record.
        ' InvariantCulture keeps the number free of group separators.
        Dim links As Func(Of Integer, StorageDataSet.ItemRelationshipRow()) =
            Function(m) Globals.StorageData.GetItemRelationshipTable().Select(String.Format(CultureInfo.InvariantCulture, "ParentItemID={0}", m)).Cast(Of StorageDataSet.ItemRelationshipRow)().ToArray()

        Dim id As Integer = SaveThrough(New FMaintenance(),
            Sub(f)
                f.txtName.Text = "Cleaning"
                ' The firearm is chosen by typing its name into the box.
                f.cboAssociatedWithFirearm.Text = "Rifle"
                f.txtCost.Text = "5"
            End Sub)
        Assert.Equal("maintenance", Globals.StorageData.GetItemTable().FindByID(id).ItemType)
        Assert.Equal("Rifle", Attribute(id, "maintenance", "Firearm"))
        Dim first As StorageDataSet.ItemRelationshipRow = Assert.Single(links(id))
        ' The link stores the firearm in ID and the record's kind in ChildItemType.
        Assert.Equal(rifle, first.ID)
        Assert.Equal("maintenance", first.ChildItemType)

        SaveThrough(New FMaintenance() With {.Id = id},
            Sub(f)
                ' The box holds the item rows themselves, so the stored link selects the rifle's
                ' own row object.
                Assert.Same(Globals.StorageData.GetItemTable().FindByID(rifle), f.cboAssociatedWithFirearm.SelectedItem)
                f.cboAssociatedWithFirearm.SelectedItem = Globals.StorageData.GetItemTable().FindByID(pistol)
            End Sub)
        ' Saving again replaces the link instead of adding one: exactly one link remains, now to
        ' the pistol, and the Firearm attribute follows it.
        Assert.Equal(pistol, Assert.Single(links(id)).ID)
        Assert.Equal("Pistol", Attribute(id, "maintenance", "Firearm"))
    End Sub

    <Fact>
    Public Sub TargetLinksItsFirearmAndRebuildsTheLinksOnSave()
        Prepare()
        Dim rifle As Integer = AddItem("firearm", "Rifle")
        Dim pistol As Integer = AddItem("firearm", "Pistol")
        Dim id As Integer = SaveThrough(New FTarget(),
            Sub(f)
                f.txtName.Text = "Range day"
                f.txtDistance.Text = "100"
                ' FindStringExact gives the index of the entry whose text is exactly Rifle.
                f.cboAssociatedWithFirearm.SelectedIndex = f.cboAssociatedWithFirearm.FindStringExact("Rifle")
            End Sub)
        Assert.Equal("100", Attribute(id, "target", "Distance"))
        ' A field left empty stores no attribute.
        Assert.Null(Attribute(id, "target", "Witness"))
        ' Links reads ItemID and ChildID; the target's link points to the rifle alone.
        Assert.Equal({rifle}, Links(id))

        SaveThrough(New FTarget() With {.Id = id},
            Sub(f)
                Assert.Equal("Rifle", f.cboAssociatedWithFirearm.Text)
                f.cboAssociatedWithFirearm.SelectedIndex = f.cboAssociatedWithFirearm.FindStringExact("Pistol")
            End Sub)
        ' The edit rebuilds the links: the rifle's link is gone and only the pistol's is left.
        Assert.Equal({pistol}, Links(id))
    End Sub

    <Fact>
    Public Sub ComponentKeepsTheKindChosenWhenItIsAdded()
        Prepare()
        Dim id As Integer
        Using driver As New DialogDriver()
            ' Adding a component first asks for its kind. The queued answer picks Powder and
            ' confirms.
            driver.Answer(Of FReloadingType)(Sub(f)
                                                 f.TypeList.SelectedItem = FReloadingType.ItemType.Powder
                                                 f.OK_Button.PerformClick()
                                             End Sub)
            id = SaveThrough(New FComponents(),
                Sub(f)
                    f.txtName.Text = "Rifle powder"
                    f.txtModel.Text = "4064"
                End Sub)
            ' No answer is left over, so the kind dialog did appear.
            Assert.Equal(0, driver.Pending)
        End Using
        Assert.Equal("components", Globals.StorageData.GetItemTable().FindByID(id).ItemType)
        ' The chosen kind is stored by its name as the ItemType attribute.
        Assert.Equal("Powder", Attribute(id, "components", "ItemType"))
        Assert.Equal("4064", Attribute(id, "components", "Model"))
        Assert.Null(Attribute(id, "components", "Lot Number"))
    End Sub

    Private Shared Function Links(ByVal id As Integer) As Integer()
        ' The id is joined into the filter as text, and each matching relationship row gives its
        ' ChildID.
        Return Globals.StorageData.GetItemRelationshipTable().Select("ItemID=" & id).Cast(Of StorageDataSet.ItemRelationshipRow)().Select(Function(r) r.ChildID).ToArray()
    End Function
End Class
