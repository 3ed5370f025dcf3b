Imports System.IO
Imports System.Xml
Imports System.Xml.Xsl

''' <summary>
''' Builds the report: the rows as XML, and that XML turned into HTML by a stylesheet.
''' </summary>
''' <remarks>
''' XML shape, for users who write their own stylesheet:
''' report/title, report/itemType, report/columns/column (one per column, in order) and
''' report/row/field (one per column, in the same order, with the column name in @name).
''' </remarks>
Friend NotInheritable Class ClsXSLtStyleSheet
    Private Sub New()
    End Sub

    ''' <summary>
    ''' The report data as XML text. Column names go in an attribute, so names with spaces or
    ''' symbols need no encoding.
    ''' </summary>
    Friend Shared Function BuildReportXml(ByVal table As DataTable, ByVal itemType As String, ByVal title As String) As String
        Dim settings As New XmlWriterSettings
        settings.Indent = True
        ' A declaration written to a string would say utf-16, but the text is saved as UTF-8.
        settings.OmitXmlDeclaration = True

        Dim sb As New Text.StringBuilder
        Using writer As XmlWriter = XmlWriter.Create(sb, settings)
            writer.WriteStartElement("report")
            writer.WriteElementString("title", title)
            writer.WriteElementString("itemType", itemType)
            ' The column list gives the header even when there are no rows.
            writer.WriteStartElement("columns")
            For Each dc As DataColumn In table.Columns
                writer.WriteElementString("column", dc.ColumnName)
            Next
            writer.WriteEndElement()
            For Each dr As DataRow In table.Rows
                writer.WriteStartElement("row")
                For Each dc As DataColumn In table.Columns
                    writer.WriteStartElement("field")
                    writer.WriteAttributeString("name", dc.ColumnName)
                    ' A DBNull field becomes an empty element.
                    writer.WriteString(dr(dc).ToString)
                    writer.WriteEndElement()
                Next
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()
        End Using
        Return sb.ToString
    End Function

    ''' <summary>
    ''' The report as HTML: the XML of BuildReportXml transformed by the XSL file at
    ''' customXslPath, or by the embedded default stylesheet when the path is empty.
    ''' </summary>
    ''' <remarks>Throws when the stylesheet is missing or invalid; callers catch.</remarks>
    Friend Shared Function RebuildStyleSheetAndDataAlt(ByVal table As DataTable, ByVal itemType As String, ByVal title As String, ByVal customXslPath As String) As String
        Dim xslt As New XslCompiledTransform
        If String.IsNullOrEmpty(customXslPath) Then
            Using reader As XmlReader = XmlReader.Create(New StringReader(EmbeddedResources.ReadResourceText(ResourceStrings.aap(618662656))))
                xslt.Load(reader)
            End Using
        Else
            xslt.Load(customXslPath)
        End If

        Using reader As XmlReader = XmlReader.Create(New StringReader(BuildReportXml(table, itemType, title)))
            Using writer As New Utf8StringWriter
                xslt.Transform(reader, Nothing, writer)
                Return writer.ToString
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Says UTF-8, so the charset the HTML writer puts in the page matches the UTF-8 file
    ''' FReport saves (a plain StringWriter would make it say utf-16).
    ''' </summary>
    Private NotInheritable Class Utf8StringWriter
        Inherits StringWriter

        Public Overrides ReadOnly Property Encoding As Text.Encoding
            Get
                Return Text.Encoding.UTF8
            End Get
        End Property
    End Class
End Class
