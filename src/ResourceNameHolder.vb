''' <summary>
''' Keeps the names array given at construction and returns that same reference.
''' </summary>
Friend NotInheritable Class ResourceNameHolder
    Friend Sub New(ByVal names As String())
        storedNames = names
    End Sub
    Friend Function ResourceNames() As String()
        Return storedNames
    End Function
    Private storedNames As String()
End Class
