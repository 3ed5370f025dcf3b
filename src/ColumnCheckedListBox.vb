''' <summary>
''' The list of columns in FEditColumns: each entry is a column name, checked when it is shown.
''' </summary>
Public Class ColumnCheckedListBox
    Inherits System.Windows.Forms.CheckedListBox
End Class
