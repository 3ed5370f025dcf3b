Imports System.Text

''' <summary>
''' CsvWriter
''' This class converts data tables into CSV formatted text
''' </summary>
''' <remarks>DataTable to CSV; Easy import to Excel</remarks>
Public NotInheritable Class CsvWriter
    Private _Delimiter As Char
    Private _TextQualifier As Char
    Private _HasHeader As Boolean

    ''' <summary>
    ''' Initiate instance of CsvWriter class
    ''' </summary>
    ''' <remarks>Delimiter=comma; TextQualifier=doublequote; HasHeader=true</remarks>
    Public Sub New()
        Me.SetDelimiter(","c)
        Me.SetQuote(""""c)
        Me.SetIncludeHeader(True)
    End Sub

    ''' <summary>
    ''' delimiter is used to delimit columns
    ''' </summary>
    ''' <remarks>default = comma</remarks>
    Public Function GetDelimiter() As Char
        Return Me._Delimiter
    End Function

    Public Sub SetDelimiter(ByVal value As Char)
        Me._Delimiter = value
    End Sub

    ''' <summary>
    ''' TextQualifier is used to qualify a column which contains delimiter, so delimiter will be treated as text other than delimiter
    ''' </summary>
    ''' <remarks>default = doublequote</remarks>
    Public Function GetQuote() As Char
        Return Me._TextQualifier
    End Function

    Public Sub SetQuote(ByVal value As Char)
        Me._TextQualifier = value
    End Sub

    ''' <summary>
    ''' If output header
    ''' </summary>
    ''' <remarks>default = true</remarks>
    Public Function GetIncludeHeader() As Boolean
        Return Me._HasHeader
    End Function

    Public Sub SetIncludeHeader(ByVal value As Boolean)
        Me._HasHeader = value
    End Sub

    ''' <summary>
    ''' Convert the datatable to csv
    ''' </summary>
    ''' <param name="dt"></param>
    ''' <returns>csv string</returns>
    Public Function WriteTable(ByVal dt As DataTable) As String
        Dim sbRes As New StringBuilder
        ' When enabled, the header is written as the first line, ahead of all data rows.
        If Me.GetIncludeHeader() Then Me.WriteHeader(dt, sbRes)
        Me.WriteContent(dt, sbRes)
        Return sbRes.ToString

    End Function

    Private Sub WriteContent(ByVal dt As DataTable, ByVal sbRes As StringBuilder)
        For Each dr As DataRow In dt.Rows
            For Each dc As DataColumn In dt.Columns
                ' A DBNull field turns into an empty string, so it is written as "".
                Dim tmp As String = dr(dc.ColumnName).ToString

                ' Embedded qualifiers are doubled: 6" becomes "6""" in the output.
                tmp = tmp.Replace(Me.GetQuote().ToString, Me.GetQuote().ToString & Me.GetQuote().ToString)
                If IsNumeric(tmp) Then
                    sbRes.Append(Me.GetQuote() & tmp & Me.GetQuote())
                Else
                    sbRes.Append(Me.GetQuote() & tmp & Me.GetQuote())
                End If
                ' A delimiter follows every field except the last, so no line ends with one.
                If dc.Ordinal < dt.Columns.Count - 1 Then sbRes.Append(Me.GetDelimiter())
            Next
            sbRes.AppendLine()
        Next
    End Sub

    Private Sub WriteHeader(ByVal dt As DataTable, ByVal sbRes As StringBuilder)
        For Each dc As DataColumn In dt.Columns
            ' Underscores become spaces and words are title-cased by the current culture:
            ' "bullet_weight" gives "Bullet Weight"; all-caps words stay unchanged.
            Dim tmp As String = System.Threading.Thread.CurrentThread.CurrentCulture.TextInfo.ToTitleCase(dc.ColumnName.ToString.Replace("_"c, " "c))

            tmp = tmp.Replace(Me.GetQuote().ToString, Me.GetQuote().ToString & Me.GetQuote().ToString)
            sbRes.Append(Me.GetQuote() & tmp & Me.GetQuote())
            If dc.Ordinal < dt.Columns.Count - 1 Then sbRes.Append(Me.GetDelimiter())
        Next
        sbRes.AppendLine()
    End Sub

End Class
