Imports System.Globalization

''' <summary>
''' Orders sort keys built as value, Chr(254), DB ID: values that are both numbers compare as
''' numbers (date keys are tick counts), others as text ignoring case; equal values go by DB ID.
''' </summary>
Friend NotInheritable Class SortKeyComparer
    Implements IComparer(Of String)

    Friend Function Compare(ByVal x As String, ByVal y As String) As Integer Implements IComparer(Of String).Compare
        Dim a As String() = x.Split(Chr(254))
        Dim b As String() = y.Split(Chr(254))
        Dim result As Integer
        Dim numberA, numberB As Decimal
        If Decimal.TryParse(a(0), NumberStyles.Number, CultureInfo.CurrentCulture, numberA) AndAlso Decimal.TryParse(b(0), NumberStyles.Number, CultureInfo.CurrentCulture, numberB) Then
            result = numberA.CompareTo(numberB)
        Else
            result = String.Compare(a(0), b(0), StringComparison.CurrentCultureIgnoreCase)
        End If
        If result = 0 Then result = Val(a(a.Length - 1)).CompareTo(Val(b(b.Length - 1)))
        Return result
    End Function
End Class
