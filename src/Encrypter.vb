''' <summary>Class supporting encryption or decryption of strings using a password, or encryption/decryption of Xml documents, and encrytion/decryption of streams.</summary>
''' <remarks>The class protects its content with a public/private key pair, which is itself stored encrypted with the password.</remarks>
Friend NotInheritable Class KeyProtector
    Implements IDisposable
    Private m_rsa As Security.Cryptography.RSA
    Private m_cryptoText As String
    Private m_password As String
    Private m_salt As String
    Private m_iterations As Integer = 4
    Private m_isDisposed As Boolean = False

    ''' <summary>Creates a new instance for either transmitting or processing a given Xml document.</summary>
    ''' <param name="text">The crypto text to use for encrption or decryption. If the crypto text is empty, then a new key and crypto text are generated.</param>
    ''' <param name="password">The password for the RSA parameters.</param>
    ''' <param name="salt">The salt value.</param>
    Friend Sub New(ByVal text As String, ByVal password As String, ByVal salt As String)
        m_salt = salt
        m_password = password
        m_cryptoText = text
        If String.IsNullOrEmpty(text) Then
            CreateKey()
        Else
            LoadKey(text)
        End If
    End Sub

    ''' <summary>The string used to cryptographically protect the RSA parameters.</summary>
    Friend Function GetEncryptedKey() As String
        Return m_cryptoText
    End Function

    Friend Sub LoadEncryptedKey(ByVal text As String)
        LoadKey(text)
        m_cryptoText = text
    End Sub

    Friend Sub SetPassword(ByVal text As String)
        m_password = text
        CreateCryptoText()
    End Sub

    ''' <summary>Generates a new public/private key pair and protects it with the password.</summary>
    Private Sub CreateKey()
        m_rsa = New Security.Cryptography.RSACryptoServiceProvider(1024)

        CreateCryptoText()
    End Sub

    Private Sub CreateCryptoText()
        Dim algo As New Security.Cryptography.RijndaelManaged()
        Using algo
            Dim pbkdf2 As New Security.Cryptography.Rfc2898DeriveBytes(m_password, System.Text.Encoding.Unicode.GetBytes(m_salt))
            algo.Key = pbkdf2.GetBytes(CInt(algo.KeySize / 8))
            algo.IV = pbkdf2.GetBytes(CInt(algo.BlockSize / 8))
            Dim tempResults As New IO.MemoryStream()
            Using tempResults
                Dim transform As New Security.Cryptography.CryptoStream(tempResults, algo.CreateEncryptor, Security.Cryptography.CryptoStreamMode.Write)
                Dim temp As Byte() = System.Text.Encoding.ASCII.GetBytes(m_rsa.ToXmlString(True))
                transform.Write(temp, 0, temp.Length)
                transform.FlushFinalBlock()
                m_cryptoText = Convert.ToBase64String(tempResults.ToArray)
            End Using
        End Using
    End Sub

    Private Sub LoadKey(ByVal text As String)
        Dim s As Byte() = Convert.FromBase64String(text)
        Dim algo As New Security.Cryptography.RijndaelManaged()
        Using algo
            Dim pbkdf2 As New Security.Cryptography.Rfc2898DeriveBytes(m_password, System.Text.Encoding.Unicode.GetBytes(m_salt))
            algo.Key = pbkdf2.GetBytes(CInt(algo.KeySize / 8))
            algo.IV = pbkdf2.GetBytes(CInt(algo.BlockSize / 8))
            Dim tempResults As New IO.MemoryStream()
            Using tempResults
                Dim transform As New Security.Cryptography.CryptoStream(tempResults, algo.CreateDecryptor, Security.Cryptography.CryptoStreamMode.Write)
                transform.Write(s, 0, s.Length)
                transform.FlushFinalBlock()
                Dim x As String = System.Text.Encoding.ASCII.GetString(tempResults.ToArray)

                m_rsa = New Security.Cryptography.RSACryptoServiceProvider()
                m_rsa.FromXmlString(x)
            End Using
        End Using

    End Sub

    ''' <summary>Encrypts the specified node element in the given document.</summary>
    ''' <param name="xmlDoc">Document containing the element to encrypt.</param>
    ''' <param name="elementXPath">A pointer to the element to encrypt.</param>
    Friend Sub EncryptXmlElement(ByVal xmlDoc As Xml.XmlDocument, ByVal elementXPath As String)
        Dim keyName As String = "rsaKey"
        Dim elementToEncrypt As Xml.XmlElement = DirectCast(xmlDoc.SelectSingleNode(elementXPath), Xml.XmlElement)
        Using key As New Security.Cryptography.TripleDESCryptoServiceProvider()
            Dim eXml As New Security.Cryptography.Xml.EncryptedXml()
            Dim encrElem As Byte() = eXml.EncryptData(elementToEncrypt, key, False)

            Dim ed As New Security.Cryptography.Xml.EncryptedData()
            ed.Type = Security.Cryptography.Xml.EncryptedXml.XmlEncElementUrl
            ed.EncryptionMethod = New Security.Cryptography.Xml.EncryptionMethod(Security.Cryptography.Xml.EncryptedXml.XmlEncTripleDESUrl)
            Dim ek As New Security.Cryptography.Xml.EncryptedKey()
            Dim encryptedKey As Byte() = Security.Cryptography.Xml.EncryptedXml.EncryptKey(key.Key, m_rsa, False)
            ek.CipherData = New Security.Cryptography.Xml.CipherData(encryptedKey)
            ek.EncryptionMethod = New Security.Cryptography.Xml.EncryptionMethod(Security.Cryptography.Xml.EncryptedXml.XmlEncRSA15Url)
            ed.KeyInfo = New Security.Cryptography.Xml.KeyInfo()
            Dim kin As New Security.Cryptography.Xml.KeyInfoName()
            kin.Value = keyName
            ek.KeyInfo.AddClause(kin)
            ed.KeyInfo.AddClause(New Security.Cryptography.Xml.KeyInfoEncryptedKey(ek))
            ed.CipherData.CipherValue = encrElem
            Security.Cryptography.Xml.EncryptedXml.ReplaceElement(elementToEncrypt, ed, False)
        End Using
    End Sub

    ''' <summary>Decrypts the given xml document's encrypted elements.</summary>
    ''' <param name="xmlDoc">The document containing the encrypted elements.</param>
    Friend Sub DecryptXmlDocument(ByVal xmlDoc As Xml.XmlDocument)
        Const keyName As String = "rsaKey"
        Dim eXml As New Security.Cryptography.Xml.EncryptedXml(xmlDoc)
        eXml.AddKeyNameMapping(keyName, m_rsa)
        eXml.DecryptDocument()
    End Sub

    ''' <summary>Encrypts the given memory stream using the Rijndael algorithm.</summary>
    ''' <param name="stream">The stream object to encrypt.</param>
    Friend Function EncryptStream(ByVal stream As IO.Stream) As IO.Stream
        Dim result As New IO.MemoryStream
        Using algo As New Security.Cryptography.RijndaelManaged()

            Dim pbkdf2 As New Security.Cryptography.Rfc2898DeriveBytes(m_rsa.ToXmlString(True), System.Text.Encoding.Unicode.GetBytes(m_salt))

            algo.Key = pbkdf2.GetBytes(CInt(algo.KeySize / 8))
            algo.IV = pbkdf2.GetBytes(CInt(algo.BlockSize / 8))
            Dim crypto As New Security.Cryptography.CryptoStream(result, algo.CreateEncryptor, Security.Cryptography.CryptoStreamMode.Write)
            Dim b() As Byte = GetBytes(stream)
            crypto.Write(b, 0, b.Length)
            crypto.FlushFinalBlock()

        End Using
        Return result
    End Function

    ''' <summary>Decrypts the given memory stream using the Rijndael algorithm.</summary>
    ''' <param name="stream">The stream object to decrypt.</param>
    Friend Function DecryptStream(ByVal stream As IO.Stream) As IO.Stream
        Dim result As New IO.MemoryStream
        Using algo As New Security.Cryptography.RijndaelManaged()

            Dim s As String = m_rsa.ToXmlString(True)
            Dim pbkdf2 As New Security.Cryptography.Rfc2898DeriveBytes(s, System.Text.Encoding.Unicode.GetBytes(m_salt))
            algo.Key = pbkdf2.GetBytes(CInt(algo.KeySize / 8))
            algo.IV = pbkdf2.GetBytes(CInt(algo.BlockSize / 8))
            Dim crypto As New Security.Cryptography.CryptoStream(result, algo.CreateDecryptor, Security.Cryptography.CryptoStreamMode.Write)
            Dim b() As Byte = GetBytes(stream)
            crypto.Write(b, 0, b.Length)
            crypto.FlushFinalBlock()

        End Using
        Return result
    End Function

    Private Shared Function GetBytes(ByVal stream As IO.Stream) As Byte()

        stream.Position = 0
        Return (New IO.BinaryReader(stream)).ReadBytes(CInt(stream.Length))
    End Function

#Region " IDisposable Support "
    Protected Sub Dispose(ByVal disposing As Boolean)
        If Not m_isDisposed Then
            m_rsa.Clear()
            m_rsa = Nothing
        End If
        m_isDisposed = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region
End Class
