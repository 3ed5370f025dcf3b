''' <summary>
''' Names the main form uses for its log lines, the lookup tables and the item folders.
''' </summary>
Friend NotInheritable Class sConst

    Private Sub New()
    End Sub

    Friend Const cBegin As String = "Begin"
    Friend Const cAbort As String = "Abort"

    ''' <summary>Lookup list tables have names that start with this prefix.</summary>
    Friend Const cTable_Prefix As String = "List"
    ''' <summary>Prefixed tables that keep their own row order rather than sorting by name.</summary>
    Friend Const cTable_Data_Types As String = "ListDataTypes"
    Friend Const cTable_Copy_Fields As String = "ListCopyFields"

    ''' <summary>The one column every lookup list answers to.</summary>
    Friend Shared ReadOnly cField_Data_Name As String = ResourceStrings.aap(618660279)

    ''' <summary>Extension of a photo's thumbnail cache file, upper case.</summary>
    Friend Const cImage_Extension As String = ".THUMB"
End Class
