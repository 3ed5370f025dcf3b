''' <summary>
''' Edits one lookup list in place: rows are added with the box and Add, renamed in their cell and
''' removed with Delete. OK keeps the changes, Cancel or closing the window drops them.
''' </summary>
Public Class FEditTypes

    Private typesTable As DataTable

    Friend Sub SetTypesTable(ByVal table As DataTable)
        typesTable = table
    End Sub

    Private Sub FEditTypes_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.Text = My.Application.Info.ProductName
        Me.Icon = ImageResources.GetIcon()
        ' An unsorted view: under Mono the grid fails when an edit moves its row in a sorted view.
        TypesGrid.DataSource = New DataView(typesTable)
    End Sub

    Private Sub Delete_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Delete_Button.Click
        ' The bound row is deleted, not the grid's row: under Mono removing a grid row leaves the data.
        For Each row As DataGridViewRow In TypesGrid.SelectedRows.Cast(Of DataGridViewRow)().ToArray()
            CType(row.DataBoundItem, DataRowView).Delete()
        Next
    End Sub

    Private Sub Add_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Add_Button.Click
        If NewEntryBox.Text.Trim().Length = 0 Then Return
        Try
            typesTable.Rows.Add(NewEntryBox.Text.Trim())
            NewEntryBox.Clear()
        Catch ex As ConstraintException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click
        If TypesGrid.EndEdit() Then
            Me.BindingContext(TypesGrid.DataSource).EndCurrentEdit()
            typesTable.AcceptChanges()
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub FEditTypes_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        If Me.DialogResult <> DialogResult.OK Then
            Me.BindingContext(TypesGrid.DataSource).CancelCurrentEdit()
            typesTable.RejectChanges()
        End If
    End Sub

    Private Sub TypesGrid_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles TypesGrid.DataError
        ' A name that is already in the list breaks the table's key; the edit stays open to correct it.
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation, Me.Text)
    End Sub
End Class
