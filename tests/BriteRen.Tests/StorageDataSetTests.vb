Imports System.Data
Imports System.IO
Imports System.Xml
Imports Xunit

' The typed data set the program saves (through WriteXml/ReadXml) and filters. Column and table
' names given by hidden ids are reached through the typed columns, as the forms do.
Public Class StorageDataSetTests

    ''' <summary>
    ''' Rows in different tables point at each other by item id 1 to 3, and the items mix True and
    ''' False in their fourth field, so the round trip must keep these links and flags.
    ''' </summary>
    Private Shared Function Filled() As StorageDataSet
        Dim ds As New StorageDataSet()
        Dim items As StorageDataSet.ItemDataTable = ds.GetItemTable()
        ' LoadDataRow with True accepts each row as it loads.
        items.LoadDataRow(New Object() {1, "Rifle", "firearm", False}, True)
        items.LoadDataRow(New Object() {2, "Old pistol", "firearm", True}, True)
        items.LoadDataRow(New Object() {3, "Box", "ammunition", False}, True)
        ds.GetAttributeTable().LoadDataRow(New Object() {1, "firearm", "Caliber", "30-06"}, True)
        ds.GetAttributeTable().LoadDataRow(New Object() {1, "firearm", "Notes", "bolt action"}, True)
        ds.GetAttributeTable().LoadDataRow(New Object() {3, "ammunition", "Notes", "boxed"}, True)
        ds.GetAttributeTypeTable().LoadDataRow(New Object() {"firearm", "Caliber", "Caliber", "tip"}, True)
        ds.GetItemRelationshipTable().LoadDataRow(New Object() {1, 3, "ammunition"}, True)
        ds.GetItemRelationshipTable().LoadDataRow(New Object() {2, 3, "ammunition"}, True)
        ds.GetColumnListingTable().LoadDataRow(New Object() {"firearm", "Notes", "2", 80}, True)
        ds.GetColumnListingTable().LoadDataRow(New Object() {"firearm", "Caliber", "1", 60}, True)
        ds.GetColumnListingTable().LoadDataRow(New Object() {"ammunition", "Notes", "1", 60}, True)
        ds.GetColumnSortTable().LoadDataRow(New Object() {"firearm", "Caliber", "Ascending"}, True)
        ' Each single-column table gets one row named after itself, so every table has data to
        ' round-trip.
        For Each table As DataTable In ds.GetTables()
            If table.Columns.Count = 1 Then
                table.Rows.Add(New Object() {"entry of " & table.TableName})
            End If
        Next
        ' Every row is left Unchanged before the set is written.
        ds.AcceptChanges()
        Return ds
    End Function

    <Fact>
    Public Sub EveryRowSurvivesXmlRoundTrip()
        Dim ds As StorageDataSet = Filled()
        Dim doc As New XmlDocument()
        Using writer As New StringWriter()
            ds.WriteXml(writer)
            ' Loading the output into an XmlDocument also checks that it is well-formed XML.
            doc.LoadXml(writer.ToString())
        End Using
        Dim back As New StorageDataSet()
        Using reader As New XmlNodeReader(doc)
            ' Clear empties the new set, so only the rows read back are counted.
            back.Clear()
            back.ReadXml(reader)
        End Using
        ' All 37 tables of the schema must exist after the read.
        Assert.Equal(37, back.Tables.Count)
        For Each table As DataTable In ds.Tables
            Dim copy As DataTable = back.Tables(table.TableName)
            Assert.Equal(table.Rows.Count, copy.Rows.Count)
            For i As Integer = 0 To table.Rows.Count - 1
                ' Row order and every field value must match, row by row.
                Assert.Equal(table.Rows(i).ItemArray, copy.Rows(i).ItemArray)
            Next
        Next
        ' The typed finder locates a row by item id, item type and attribute name.
        Assert.Equal("bolt action", back.GetAttributeTable().FindAttributeRow(1, "firearm", "Notes").Value)
    End Sub
End Class
