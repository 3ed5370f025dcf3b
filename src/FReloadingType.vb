''' <summary>
''' Asks which kind of reloading component a new item is. The kinds are stored by name, so their
''' names must not change.
''' </summary>
Public Class FReloadingType

    Public Enum ItemType
        Brass
        Bullets
        Lube
        Misc
        Powder
        Primer
        Wads
    End Enum

    Public ReadOnly Property SelectedItemType As ItemType
        Get
            Return CType(TypeList.SelectedItem, ItemType)
        End Get
    End Property

    Private Sub FReloadingType_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        For Each kind As ItemType In [Enum].GetValues(GetType(ItemType))
            TypeList.Items.Add(kind)
        Next
        TypeList.SelectedIndex = 0
    End Sub
End Class
