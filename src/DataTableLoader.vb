' Loads reference rows into the data tables held by Globals.StorageData, using a listing table to
' record which tables have already been registered. ResetTables empties that listing and the rows
' of tables whose names start with a given prefix, then calls RegisterTables. RegisterTables fills
' any listed-as-new table that has no rows from an embedded text resource and adds its name to the
' listing. Each text line becomes one row, with its fields split on semicolons.
Imports System.IO

Friend NotInheritable Class DataTableLoader

    Private Sub New()
    End Sub

    Friend Shared Sub ResetTables()
        ' Emptying the listing first makes RegisterTables treat every table as unregistered. Only
        ' the prefixed tables lose their rows, though, so only those (and tables that were already
        ' empty) get refilled.
        Globals.StorageData.GetTableListingTable().Rows.Clear()
        For Each table As DataTable In Globals.StorageData.GetTables()
            If table.TableName.StartsWith(ResourceStrings.aap(618660139), StringComparison.InvariantCultureIgnoreCase) Then
                table.Rows.Clear()
            End If
            table.AcceptChanges()
        Next
        RegisterTables()
    End Sub

    Friend Shared Sub RegisterTables()
        For Each table As DataTable In Globals.StorageData.GetTables()
            If Globals.StorageData.GetTableListingTable().FindTableListingRow(table.TableName) Is Nothing Then
                If table.Rows.Count = 0 Then
                    ' The resource name is the table name with its extension changed, so a name
                    ' containing a dot has the part after its last dot replaced.
                    FillRowsFromResource(table, Path.ChangeExtension(table.TableName, ResourceStrings.aap(618664502)))
                End If
                Globals.StorageData.GetTableListingTable().Rows.Add(New Object() {table.TableName})
            End If
        Next
        Globals.StorageData.AcceptChanges()
    End Sub

    Friend Shared Sub FillRowsFromLines(ByVal table As DataTable, ByVal lines As String())
        table.Clear()
        For Each line As String In lines
            line = line.Trim()
            Dim values As New List(Of Object)()
            ' LoadDataRow is called with acceptChanges True, so rows come in Unchanged. If a line
            ' throws, that row is skipped and the loop goes on.
            values.AddRange(line.Split(";"c))
            Try
                table.LoadDataRow(values.ToArray(), True)
            Catch ex As Exception
            End Try
        Next
    End Sub

    Friend Shared Sub FillRowsFromResource(ByVal table As DataTable, ByVal resourceName As String)
        table.Clear()
        If Array.IndexOf(EmbeddedResources.GetResourceNames(), resourceName) <> -1 Then
            ' Lines are split on three separators and empty entries are dropped. A resource that
            ' is not in the name list leaves the table cleared and empty.
            Dim lines As String() = EmbeddedResources.ReadResourceText(resourceName).Split(New String() {ResourceStrings.aap(618663953), ResourceStrings.aap(618663950), ResourceStrings.aap(618663942)}, StringSplitOptions.RemoveEmptyEntries)
            For Each line As String In lines
                line = line.Trim()
                Dim values As New List(Of Object)()
                values.AddRange(line.Split(";"c))
                Try
                    table.LoadDataRow(values.ToArray(), True)
                Catch ex As Exception
                End Try
            Next
        End If
    End Sub

End Class
