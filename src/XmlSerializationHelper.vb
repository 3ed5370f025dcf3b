Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO
Imports System.Text

Public Module XmlSerializationHelper

    ''' <summary>
    ''' Loads a document from disk at the specified path and deserializes it into an object of the specified type.
    ''' </summary>
    Function DeserializeFile(ByVal pFilePath As String, ByVal pType As Type) As Object

        Dim XMLDoc As New Xml.XmlDocument
        ' With no resolver, Load fetches no external DTDs or entities.
        XMLDoc.XmlResolver = Nothing
        XMLDoc.Load(pFilePath)
        Return Deserialize(pDoc:=XMLDoc, pType:=pType)

    End Function

    ''' <summary>
    ''' Deserializes the object from the Xml Document passed in.
    ''' </summary>
    Function Deserialize(ByVal pDoc As System.Xml.XmlDocument, ByVal pType As System.Type) As Object

        ' pType must match the document's root element, or Deserialize throws
        ' InvalidOperationException.
        Dim XMLSer As New XmlSerializer(pType)
        Using XMLRead As New System.Xml.XmlNodeReader(pDoc)

            Return XMLSer.Deserialize(XMLRead)

        End Using
    End Function

    ''' <summary>
    ''' Saves an object in an Xml file at the specified path.
    ''' </summary>
    Sub SaveToFile(ByVal pFilePath As String, ByVal pObject As Object)

        Dim XMLDoc As XmlDocument = SerializeToXmlDocument(pObject:=pObject)
        XMLDoc.Save(pFilePath)

    End Sub

    ''' <summary>
    ''' Serializes an object to an Xml Document.
    ''' </summary>
    Public Function SerializeToXmlDocument(ByVal pObject As Object) As Xml.XmlDocument

        ' Null is rejected because its type is needed to build the serializer.
        If pObject Is Nothing Then Throw New DataException("The object passed in was empty and cannot be written to a document.")

        Dim SER As New XmlSerializer(pObject.GetType)
        Dim stringWriter As New StringBuilder

        Dim writerSettings As New XmlWriterSettings
        ' Newlines in values are written as character references so they keep their exact form
        ' when the text is reparsed below.
        writerSettings.NewLineHandling = NewLineHandling.Entitize

        Using writer As XmlWriter = XmlWriter.Create(stringWriter, writerSettings)
            SER.Serialize(writer, pObject)
        End Using

        Dim doc As New XmlDocument
        doc.LoadXml(stringWriter.ToString)


        Return doc
    End Function

End Module
