Imports System.Text
Imports System.IO
Imports System.Security.Cryptography

Public Class clsStringCryptor
    ''' <summary>
    ''' Holds the eight-byte DES key. Encrypt and Decrypt pass the same array as both key and IV, so
    ''' text only decrypts with the same Password it was encrypted with.
    ''' </summary>
    Private bytes As Byte()
    ''' <summary>
    ''' Constructor w/Key
    ''' </summary>
    ''' <param name="_Password">The Encryption key/password</param>
    Public Sub New(ByVal _Password As String)
        ' The Password assignment on the next line replaces this array.
        bytes = Encoding.ASCII.GetBytes("KEY_HERE")
        Me.Password = _Password
    End Sub
    ''' <summary>
    ''' Default Constructors
    ''' </summary>
    Public Sub New()
        ' An empty password goes through the setter, which turns it into eight asterisks.
        Me.New("")
    End Sub
    ''' <summary>
    ''' The Encryption key/password
    ''' </summary>
    Friend Property Password() As String
        Get
            ' Returns the normalized key, not the text given, so setting "abc" reads back as
            ' "abc*****".
            Return Encoding.ASCII.GetString(bytes)
        End Get
        Set(ByVal value As String)
            ' DES needs exactly eight key bytes. Null or empty falls back to asterisks, shorter
            ' values are padded with '*', and longer ones are cut, so "longpassword" becomes
            ' "longpass".
            If String.IsNullOrEmpty(value) Then
                value = "********"
            End If
            value = value.PadRight(8, "*"c)
            bytes = Encoding.ASCII.GetBytes(value.Substring(0, 8))
        End Set
    End Property
    ''' <summary>
    ''' Encrypt a String
    ''' </summary>
    ''' <param name="originalString">The original string.</param>
    ''' <returns>The Encrypted string</returns>
    Friend Function Encrypt(ByVal originalString As String, Optional ByRef ErrorStr As String = "") As String
        Dim strEnc As String = String.Empty
        Try
            Using cryptoProvider As New DESCryptoServiceProvider()
                Using memoryStream As New MemoryStream()
                    Using cryptoStream As _
                        New CryptoStream(memoryStream, _
                        cryptoProvider.CreateEncryptor(bytes, bytes), _
                        CryptoStreamMode.Write)
                        Using writer As New StreamWriter(cryptoStream)
                            writer.Write(originalString)
                            ' The writer's buffered characters must reach the CryptoStream before
                            ' FlushFinalBlock writes the padded last block; otherwise the
                            ' ciphertext would be cut short.
                            writer.Flush()
                            cryptoStream.FlushFinalBlock()
                            writer.Flush()
                            ' GetBuffer returns the whole internal array, which can be longer than
                            ' the data, so Length limits the Base64 text to the bytes actually
                            ' written.
                            strEnc = Convert.ToBase64String(memoryStream.GetBuffer(), 0, _
                            CInt(memoryStream.Length))
                        End Using
                    End Using
                End Using
            End Using
        Catch gl_err As Exception
            ' Any failure returns an empty string and reports the message through ErrorStr instead
            ' of throwing.
            ErrorStr = gl_err.Message
            strEnc = ""
        End Try
        Return strEnc
    End Function
    ''' <summary>
    ''' Decrypt an Encrypted string
    ''' </summary>
    ''' <param name="cryptedString">The Encrypted string.</param>
    ''' <returns>The original String</returns>
    Friend Function Decrypt(ByVal cryptedString As String, Optional ByRef ErrorStr As String = "") As String
        Dim strUnENc As String = String.Empty
        Try
            Using cryptoProvider As New DESCryptoServiceProvider()
                ' Null or non-Base64 input throws here and is caught by the general handler below.
                Using memoryStream As New MemoryStream(Convert.FromBase64String(cryptedString))
                    Using cryptoStream As _
                        New CryptoStream(memoryStream, _
                       cryptoProvider.CreateDecryptor(bytes, bytes), _
                        CryptoStreamMode.Read)
                        Using reader As New StreamReader(cryptoStream)
                            strUnENc = reader.ReadToEnd()
                        End Using
                    End Using
                End Using
            End Using
        Catch gl_err As System.Security.Cryptography.CryptographicException
            ' A wrong key or damaged data surfaces here. Both catch branches behave the same,
            ' returning an empty string with the message in ErrorStr.
            ErrorStr = gl_err.Message
            strUnENc = ""
        Catch ex As Exception
            ErrorStr = ex.Message
            strUnENc = ""
        End Try
        Return strUnENc
    End Function
    ''' <summary>
    ''' To Convert a Datatable to XmlString
    ''' </summary>
    Friend Function getDataTableXmlString(ByVal Tbl As DataTable) As String
        Dim strResult As String = ""
        Try
            Dim strBuilder As New StringBuilder()
            Dim writer As New StringWriter(strBuilder)
            ' WriteXml emits the table's rows; any exception it raises is passed on unchanged by
            ' the rethrow below.
            Tbl.WriteXml(writer)
            strResult = strBuilder.ToString()
        Catch ex As Exception
            Throw
        End Try
        Return strResult
    End Function
    ''' <summary>
    ''' To Convert a XmlString to Datatable
    ''' </summary>
    Friend Function setXmlStringToDataTable(ByRef Tbl As DataTable, ByVal XmlString As String) As String
        Dim strResult As String = ""
        Try
            Dim strBuilder As New StringBuilder()
            ' Rows are read into the caller's table object, which must already have a matching
            ' schema.
            Tbl.ReadXml(New StringReader(XmlString))
            ' The result is the table's full contents after loading, serialized back to XML.
            ' Errors are swallowed, so an empty return means failure and the table may hold
            ' partial rows.
            Tbl.WriteXml(New StringWriter(strBuilder))
            strResult = strBuilder.ToString()
        Catch ex As Exception

        End Try
        Return strResult
    End Function
End Class
