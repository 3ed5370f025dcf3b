''' <summary>
''' Offers the values already stored, in any item, for one attribute (DataKeyName); the value
''' chosen is DataResults.
''' </summary>
Public Class FLookup

    Public Property DataKeyName As String

    Public ReadOnly Property DataResults As String
        Get
            ' With nothing selected the result is an empty string, never Nothing.
            If ValueList.SelectedItem Is Nothing Then Return String.Empty
            Return ValueList.SelectedItem.ToString()
        End Get
    End Property

    Private Sub FLookup_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.Text = DataKeyName
        For Each attribute As StorageDataSet.AttributeRow In Globals.StorageData.GetAttributeTable().Rows
            ' Contains keeps each stored value once however many items share it; it compares
            ' exactly, so values differing only in case are both listed.
            If attribute.AttributeType = DataKeyName AndAlso Not ValueList.Items.Contains(attribute.Value) Then
                ValueList.Items.Add(attribute.Value)
            End If
        Next
    End Sub

    Private Sub ValueList_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ValueList.DoubleClick
        ' A double-click with a selection closes the dialog with OK.
        If ValueList.SelectedItem IsNot Nothing Then Me.DialogResult = DialogResult.OK
    End Sub
End Class
