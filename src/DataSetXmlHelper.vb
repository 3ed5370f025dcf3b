Friend NotInheritable Class DataSetXmlHelper

    Private Sub New()
    End Sub

    Friend Shared Sub LoadDataSetXml(ByVal dataSet As DataSet, ByVal xml As String)
        If Not String.IsNullOrEmpty(xml) Then
            Dim doc As New System.Xml.XmlDocument()
            ' With no resolver, LoadXml cannot fetch external DTDs or entities named in the
            ' document.
            doc.XmlResolver = Nothing
            doc.LoadXml(xml)
            Globals.Session.DecryptXmlDocument(doc)
            Using reader As New System.Xml.XmlNodeReader(doc)
                ' The data set is cleared only after DecryptXmlDocument has run, and then refilled. Null or
                ' empty input leaves it unchanged.
                dataSet.Clear()
                dataSet.ReadXml(reader)
            End Using
        End If
    End Sub

    Friend Shared Function GetDataSetXml(ByVal dataSet As DataSet) As String
        Dim doc As New System.Xml.XmlDocument()
        Using writer As New System.IO.StringWriter(System.Globalization.CultureInfo.CurrentCulture)
            ' The data set is written to text and parsed again so that EncryptXmlElement gets a DOM to work on.
            dataSet.WriteXml(writer)
            doc.LoadXml(writer.ToString())
        End Using
        Globals.Session.EncryptXmlElement(doc, ResourceStrings.aap(618662871))
        Return doc.InnerXml
    End Function

End Class
