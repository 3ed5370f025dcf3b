Imports System
Imports System.Data
Imports System.IO
Imports System.Xml
Imports BriteRen
Imports Xunit

Public Class ReportStyleSheetTests

    ''' <summary>
    ''' Two columns and values carry the XML special characters &amp;, &lt;, &gt; and a quote, and
    ''' the second row has a DBNull date, so every test here checks escaping and the empty-cell case
    ''' on the same data.
    ''' </summary>
    Private Shared Function MakeTable() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("Name")
        dt.Columns.Add("Purchase Date")
        dt.Columns.Add("Notes & <stuff>")
        dt.Rows.Add("Rifle A", "2020-01-02", "6"" & <b>")
        dt.Rows.Add("Pistol B", DBNull.Value, "plain")
        Return dt
    End Function

    <Fact>
    Public Sub ReportXmlHasTitleItemTypeColumnsAndEveryValue()
        Dim doc As New XmlDocument
        ' BuildReportXml takes the table, the item type and the title; the assertions below fix
        ' its shape as a report root holding title, itemType, a columns list and one row element
        ' per data row.
        doc.LoadXml(ClsXSLtStyleSheet.BuildReportXml(MakeTable(), "Firearm", "My list"))

        Assert.Equal("My list", doc.SelectSingleNode("/report/title").InnerText)
        Assert.Equal("Firearm", doc.SelectSingleNode("/report/itemType").InnerText)
        Assert.Equal(3, doc.SelectNodes("/report/columns/column").Count)
        Assert.Equal("Notes & <stuff>", doc.SelectNodes("/report/columns/column")(2).InnerText)
        Assert.Equal(2, doc.SelectNodes("/report/row").Count)
        ' Each field is found by a name attribute holding the raw column name, so a header with
        ' reserved characters must survive as attribute text, and the value must read back
        ' unescaped once parsed.
        Assert.Equal("6"" & <b>", doc.SelectSingleNode("/report/row[1]/field[@name='Notes & <stuff>']").InnerText)
        Assert.Equal("2020-01-02", doc.SelectSingleNode("/report/row[1]/field[@name='Purchase Date']").InnerText)
        ' A DBNull cell still produces a field element, with empty text rather than a missing
        ' node.
        Assert.Equal(String.Empty, doc.SelectSingleNode("/report/row[2]/field[@name='Purchase Date']").InnerText)
    End Sub

    <Fact>
    Public Sub DefaultStyleSheetShowsTitleItemTypeHeadersAndEscapedValues()
        ' An empty style sheet path selects the built-in sheet.
        Dim html As String = ClsXSLtStyleSheet.RebuildStyleSheetAndDataAlt(MakeTable(), "Firearm", "My list", String.Empty)

        Assert.Contains("My list", html)
        Assert.Contains("Firearm", html)
        Assert.Contains("<th>Name</th>", html)
        Assert.Contains("<th>Purchase Date</th>", html)
        Assert.Contains("<th>Notes &amp; &lt;stuff&gt;</th>", html)
        Assert.Contains("<td>Pistol B</td>", html)
        Assert.Contains("<td>2020-01-02</td>", html)
        Assert.Contains("&amp; &lt;b&gt;", html)
        ' The literal <b> from the data may appear only in escaped form, never as markup.
        Assert.DoesNotContain("<b>", html)
    End Sub

    <Fact>
    Public Sub HtmlDoesNotClaimUtf16()
        ' FReport saves the HTML as UTF-8.
        Dim html As String = ClsXSLtStyleSheet.RebuildStyleSheetAndDataAlt(MakeTable(), "Firearm", "My list", String.Empty)

        ' The comparison ignores case, so any spelling of that encoding name fails the test.
        Assert.DoesNotContain("utf-16", html, StringComparison.OrdinalIgnoreCase)
    End Sub

    <Fact>
    Public Sub CustomStyleSheetIsUsedWhenGiven()
        Dim xslFile As String = Path.GetTempFileName()
        Try
            File.WriteAllText(xslFile, "<xsl:stylesheet version=""1.0"" xmlns:xsl=""http://www.w3.org/1999/XSL/Transform"">" &
                "<xsl:output method=""text""/>" &
                "<xsl:template match=""/report"">custom:<xsl:value-of select=""title""/>:<xsl:value-of select=""count(row)""/></xsl:template>" &
                "</xsl:stylesheet>")

            ' With text output the whole result is compared: the title, then count(row), which is
            ' 2 from the two table rows.
            Assert.Equal("custom:My list:2", ClsXSLtStyleSheet.RebuildStyleSheetAndDataAlt(MakeTable(), "Firearm", "My list", xslFile))
        Finally
            File.Delete(xslFile)
        End Try
    End Sub

    <Fact>
    Public Sub BrokenOrMissingStyleSheetThrows()
        Dim xslFile As String = Path.GetTempFileName()
        Try
            File.WriteAllText(xslFile, "<xsl:stylesheet not xml")

            ' Malformed XSL content and a path that does not exist must each raise; any exception
            ' type is accepted.
            Assert.ThrowsAny(Of Exception)(Function() ClsXSLtStyleSheet.RebuildStyleSheetAndDataAlt(MakeTable(), "Firearm", "My list", xslFile))
            Assert.ThrowsAny(Of Exception)(Function() ClsXSLtStyleSheet.RebuildStyleSheetAndDataAlt(MakeTable(), "Firearm", "My list", xslFile & ".missing"))
        Finally
            File.Delete(xslFile)
        End Try
    End Sub

End Class
