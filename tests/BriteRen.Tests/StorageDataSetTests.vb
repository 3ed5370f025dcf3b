Imports System.Data
Imports System.IO
Imports System.Xml
Imports Xunit

' The typed data set the program saves (through WriteXml/ReadXml) and filters. Column and table
' names given by hidden ids are reached through the typed columns, as the forms do.
Public Class StorageDataSetTests

    Private Shared Function Filled() As StorageDataSet
        Dim ds As New StorageDataSet()
        Dim items As StorageDataSet.ItemDataTable = ds.GetTable03()
        items.LoadDataRow(New Object() {1, "Rifle", "firearm", False}, True)
        items.LoadDataRow(New Object() {2, "Old pistol", "firearm", True}, True)
        items.LoadDataRow(New Object() {3, "Box", "ammunition", False}, True)
        ds.GetTable01().LoadDataRow(New Object() {1, "firearm", "Caliber", "30-06"}, True)
        ds.GetTable01().LoadDataRow(New Object() {1, "firearm", "Notes", "bolt action"}, True)
        ds.GetTable01().LoadDataRow(New Object() {3, "ammunition", "Notes", "boxed"}, True)
        ds.GetTable02().LoadDataRow(New Object() {"firearm", "Caliber", "Caliber", "tip"}, True)
        ds.GetTable05().LoadDataRow(New Object() {1, 3, "ammunition"}, True)
        ds.GetTable05().LoadDataRow(New Object() {2, 3, "ammunition"}, True)
        ds.GetTable06().LoadDataRow(New Object() {"firearm", "Notes", "2", 80}, True)
        ds.GetTable06().LoadDataRow(New Object() {"firearm", "Caliber", "1", 60}, True)
        ds.GetTable06().LoadDataRow(New Object() {"ammunition", "Notes", "1", 60}, True)
        ds.GetTable07().LoadDataRow(New Object() {"firearm", "Caliber", "Ascending"}, True)
        For Each table As DataTable In ds.GetTables()
            If table.Columns.Count = 1 Then
                table.Rows.Add(New Object() {"entry of " & table.TableName})
            End If
        Next
        ds.AcceptChanges()
        Return ds
    End Function

    Private Shared Function Ids(ByVal rows As DataRow(), ByVal column As DataColumn) As String
        Return String.Join(",", Array.ConvertAll(rows, Function(r) r(column).ToString()))
    End Function

    <Fact>
    Public Sub EveryRowSurvivesXmlRoundTrip()
        Dim ds As StorageDataSet = Filled()
        Dim doc As New XmlDocument()
        Using writer As New StringWriter()
            ds.WriteXml(writer)
            doc.LoadXml(writer.ToString())
        End Using
        Dim back As New StorageDataSet()
        Using reader As New XmlNodeReader(doc)
            back.Clear()
            back.ReadXml(reader)
        End Using
        Assert.Equal(37, back.Tables.Count)
        For Each table As DataTable In ds.Tables
            Dim copy As DataTable = back.Tables(table.TableName)
            Assert.Equal(table.Rows.Count, copy.Rows.Count)
            For i As Integer = 0 To table.Rows.Count - 1
                Assert.Equal(table.Rows(i).ItemArray, copy.Rows(i).ItemArray)
            Next
        Next
        Assert.Equal("bolt action", back.GetTable01().FindAttributeRow(1, "firearm", "Notes").Value)
    End Sub

    <Fact>
    Public Sub ItemKindFilterUsesTheTypedColumn()
        Dim ds As StorageDataSet = CType(Filled().Clone(), StorageDataSet)
        ds.Merge(Filled())
        Dim items As StorageDataSet.ItemDataTable = ds.GetTable03()
        Dim rows As DataRow() = items.Select(String.Format("[{0}]='firearm'", items.SecondTextColumn.ColumnName))
        Assert.Equal("1,2", Ids(rows, items.IdColumn))
        Assert.Equal("Old pistol", items.FindByID(2).Name)
    End Sub

    <Fact>
    Public Sub ArchiveFilterHidesArchivedItems()
        Dim items As StorageDataSet.ItemDataTable = Filled().GetTable03()
        Dim filter As String = String.Format("[{0}] = '{1}' {2}", items.SecondTextColumn.ColumnName, "firearm", " AND [" & items.FlagColumn.ColumnName & "] = 0")
        Assert.Equal("1", Ids(items.Select(filter), items.IdColumn))
    End Sub

    <Fact>
    Public Sub AttributesSelectedByItem()
        Dim attributes As StorageDataSet.AttributeDataTable = Filled().GetTable01()
        Assert.Equal(2, attributes.Select(String.Format("ItemID={0}", 1)).Length)
        Assert.Equal(1, attributes.Select(String.Format("ItemId = {0}", 3)).Length)
    End Sub

    <Fact>
    Public Sub ValueSearchFindsTheItem()
        Dim attributes As StorageDataSet.AttributeDataTable = Filled().GetTable01()
        Dim found As DataRow() = attributes.Select(String.Format("Value Like '%{0}%'", "ACTION"))
        Assert.Equal(1, CType(found.Single(), StorageDataSet.AttributeRow).ItemID)
    End Sub

    <Fact>
    Public Sub RelationshipsSelectedByItem()
        Dim relations As StorageDataSet.ItemRelationshipDataTable = Filled().GetTable05()
        Dim rows As DataRow() = relations.Select(String.Format("ItemID={0}", 2))
        Assert.Equal(3, CType(rows.Single(), StorageDataSet.ItemRelationshipRow).ChildID)
    End Sub

    <Fact>
    Public Sub ColumnListingFilteredByKindInOrder()
        Dim listing As StorageDataSet.ColumnListingDataTable = Filled().GetTable06()
        Dim rows As DataRow() = listing.Select(String.Format("[{0}] = '{1}'", listing.GetNameColumn().ColumnName, "firearm"), listing.GetTypeColumn().ColumnName)
        Assert.Equal("Caliber,Notes", Ids(rows, listing.GetValueColumn()))
    End Sub

    <Fact>
    Public Sub SortSettingsFoundAndReplacedByKind()
        Dim sorts As StorageDataSet.ColumnSortDataTable = Filled().GetTable07()
        Assert.Equal("Caliber", sorts.FindByKey("firearm").SortedColumn)
        sorts.LoadDataRow(New String() {"firearm", "Notes", "Descending"}, True)
        Assert.Equal("Descending", sorts.FindByKey("firearm").Direction)
        Assert.Null(sorts.FindByKey("ammunition"))
    End Sub

    <Fact>
    Public Sub ListTablesShareOneColumnName()
        Dim ds As StorageDataSet = Filled()
        Dim lists As DataTable() = {ds.GetTable08(), ds.GetTable09(), ds.GetTable10(), ds.GetTable11(), ds.GetTable12(), ds.GetTable13(), ds.GetTable14(), ds.GetTable15(), ds.GetTable16(), ds.GetTable17(), ds.GetTable18(), ds.GetTable19(), ds.GetTable20(), ds.GetTable21(), ds.GetTable22(), ds.GetTable23(), ds.GetTable24(), ds.GetTable25(), ds.GetTable26(), ds.GetTable27(), ds.GetTable28(), ds.GetTable29(), ds.GetTable30(), ds.GetTable31(), ds.GetTable32(), ds.GetTable33(), ds.GetTable34(), ds.GetTable35(), ds.GetTable36(), ds.GetTable37()}
        For Each table As DataTable In lists
            Assert.Equal(1, table.Columns.Count)
            Assert.Equal(ResourceStrings.aap(618660279), table.Columns(0).ColumnName)
            table.DefaultView.Sort = ResourceStrings.aap(618660279)
            Assert.Equal(1, table.DefaultView.Count)
        Next
        Assert.Equal(30, lists.Select(Function(t) t.TableName).Distinct().Count())
    End Sub

End Class
