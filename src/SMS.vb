Imports System.IO
Imports App.Persistence


Public Class SmsWeb
    ''' <summary>
    ''' Fills the gateway URL template from SharedState and sends it, returning the gateway's reply
    ''' text; when the gateway answers with an HTTP error, it returns the exception message followed
    ''' by the error body. Exceptions other than WebException reach the caller.
    ''' </summary>
    Public Function SendSMS(ByVal Numbers, ByVal Message)
        Try
            Dim myRequest As Net.WebRequest
            Dim myResponse As Net.WebResponse
            Dim sr As StreamReader

            ' Each Replace call with a count of -1 replaces every occurrence of its placeholder,
            ' and matching is case-sensitive. Numbers and Message are inserted exactly as given,
            ' so any URL escaping has to be done before the call, for example with UrlEncoding.
            Dim UrlWithAttributes As String = Replace(SharedState.SmsTemplate, "{User}", SharedState.SmsGatewayAccount, 1, -1, CompareMethod.Binary)
            UrlWithAttributes = Replace(UrlWithAttributes, "{Password}", SharedState.SmsGatewaySecret, 1, -1, CompareMethod.Binary)
            UrlWithAttributes = Replace(UrlWithAttributes, "{Emetteur}", SharedState.SmsSenderId, 1, -1, CompareMethod.Binary)
            UrlWithAttributes = Replace(UrlWithAttributes, "{PhoneNumber}", Numbers, 1, -1, CompareMethod.Binary)
            UrlWithAttributes = Replace(UrlWithAttributes, "{Msg}", Message, 1, -1, CompareMethod.Binary)

            ' When SmsMaxLength is zero, this request is sent as a plain GET of the filled-in URL.
            myRequest = Net.WebRequest.Create(UrlWithAttributes)

            If SharedState.SmsMaxLength <> 0 Then
                ' In this branch the SmsReplyNumber template is filled with the same values and
                ' becomes the form-encoded POST body. The request is then recreated against the
                ' raw SmsTemplate, which replaces the one built above.
                Dim UrlFull As String = Replace(SharedState.SmsReplyNumber, "{User}", SharedState.SmsGatewayAccount, 1, -1, CompareMethod.Binary)
                UrlFull = Replace(UrlFull, "{Password}", SharedState.SmsGatewaySecret, 1, -1, CompareMethod.Binary)
                UrlFull = Replace(UrlFull, "{Emetteur}", SharedState.SmsSenderId, 1, -1, CompareMethod.Binary)
                UrlFull = Replace(UrlFull, "{PhoneNumber}", Numbers, 1, -1, CompareMethod.Binary)
                UrlFull = Replace(UrlFull, "{Msg}", Message, 1, -1, CompareMethod.Binary)
                myRequest = Net.WebRequest.Create(SharedState.SmsTemplate)

                myRequest.Credentials = New Net.NetworkCredential(SharedState.SmsGatewayAccount, SharedState.SmsGatewaySecret)
                myRequest.PreAuthenticate = True
                myRequest.Method = "POST"
                myRequest.ContentType = "application/x-www-form-urlencoded"
                Dim myWriter As IO.Stream
                Dim encoderd As New System.Text.UnicodeEncoding
                Dim buffer
                ' A SmsMessageFormat longer than one character is used as an encoding name for
                ' Encoding.GetEncoding. Anything shorter falls back to UnicodeEncoding, which
                ' writes UTF-16 little-endian bytes.
                If (SharedState.SmsMessageFormat.Length > 1) Then
                    buffer = System.Text.Encoding.GetEncoding(SharedState.SmsMessageFormat).GetBytes(UrlFull)
                Else
                    buffer = encoderd.GetBytes(UrlFull)
                End If
                myWriter = myRequest.GetRequestStream()
                myWriter.Write(buffer, 0, buffer.Length())
                myWriter.Close()
            End If

            myResponse = myRequest.GetResponse()
            sr = New StreamReader(myResponse.GetResponseStream())
            ' Closed, or its connection stays taken and a third request waits until it times out.
            Dim answer As String = sr.ReadToEnd
            myResponse.Close()
            Return answer

        Catch exc As Net.WebException
            ' A response can be absent, for example after a name lookup failure or a timeout, and
            ' then only the message is available.
            If exc.Response Is Nothing Then
                Return exc.Message
            End If
            Dim sr As New StreamReader(exc.Response.GetResponseStream)
            Dim answer As String = exc.Message & "     Exception: " & sr.ReadToEnd
            exc.Response.Close()
            Return answer
        End Try

    End Function
    ''' <summary>
    ''' Percent-encodes every character, not only the reserved ones, from its Asc code as two hex
    ''' digits. For example, "Hi" becomes "%48%69", and an empty string gives "". Any failure
    ''' returns the exception message in place of an encoded string.
    ''' </summary>
    Public Function UrlEncoding(ByVal str)
        Dim res As String = ""
        Try
            Dim I As Integer
            For I = 1 To Len(str)
                res &= "%" & Asc(Mid(str, I, 1)).ToString("X2")
            Next
            Return res
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function
End Class
''' <summary>
''' Adds no members and behaves exactly like SmsWeb.
''' </summary>
Public Class SmsWeb_N
    Inherits SmsWeb
End Class

''' <summary>
''' Holds one message record, with every field kept as an unparsed string.
''' </summary>
Public Class ShortMessage

    Public Property Index() As String
    Public Property Status() As String
    Public Property Sender() As String
    Public Property Alphabet() As String
    Public Property Sent() As String
    Public Property Message() As String

End Class

Public Class ShortMessageCollection
    Inherits List(Of ShortMessage)

End Class

    ''' <summary>
    ''' Encrypts and decrypts strings with TripleDES, using a key derived from a passphrase.
    ''' Ciphertext is exchanged as Base64 of UTF-16 bytes, so a string encrypted here decrypts only
    ''' with the same passphrase.
    ''' </summary>
    Public NotInheritable Class Simple3Des
    Private ReadOnly _tdes As New Security.Cryptography.TripleDESCryptoServiceProvider

    Private Function TruncateHash(ByVal key As String,
    ByVal length As Integer) As Byte()

        Dim sha1 As New Security.Cryptography.SHA1CryptoServiceProvider

        ' Hash the key.
        Dim keyBytes() As Byte =
        System.Text.Encoding.Unicode.GetBytes(key)
        ' SHA-1 yields 20 bytes, and ReDim Preserve fits them to the requested length. The 24-byte
        ' key keeps all 20 bytes and gains 4 zero bytes, while the 8-byte IV keeps the first 8.
        Dim hash() As Byte = sha1.ComputeHash(keyBytes)

        ' Truncate or pad the hash.
        ReDim Preserve hash(length - 1)
        Return hash
    End Function
    ''' <summary>
    ''' The key and IV sizes come from the provider's KeySize and BlockSize in bits, divided by 8.
    ''' </summary>
    Sub New(ByVal key As String)
        ' Initialize the crypto provider.
        _tdes.Key = TruncateHash(key, _tdes.KeySize \ 8)
        _tdes.IV = TruncateHash("", _tdes.BlockSize \ 8)
    End Sub

    Public Function EncryptData(ByVal plaintext As String) As String

        Try
            ' Convert the plaintext string to a byte array.
            Dim plaintextBytes() As Byte =
            System.Text.Encoding.Unicode.GetBytes(plaintext)

            ' Create the stream.
            Dim ms As New System.IO.MemoryStream
            ' Create the encoder to write to the stream.
            Dim encStream As New Security.Cryptography.CryptoStream(ms,
            _tdes.CreateEncryptor(),
            Security.Cryptography.CryptoStreamMode.Write)

            ' Use the crypto stream to write the byte array to the stream.
            encStream.Write(plaintextBytes, 0, plaintextBytes.Length)
            ' FlushFinalBlock writes the padded last block. Without it the final bytes would be
            ' missing from ms.
            encStream.FlushFinalBlock()

            ' Convert the encrypted stream to a printable string.
            Return Convert.ToBase64String(ms.ToArray)
        Catch ex As Exception
            ' A failure gives an empty string, which Base64 output for real input never is.
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Returns an empty string on a bad Base64 string, a wrong key or corrupt padding. Callers
    ''' cannot tell this from decrypting an empty plaintext.
    ''' </summary>
    Public Function DecryptData(ByVal encryptedtext As String) As String
        Try
            ' Convert the encrypted text string to a byte array.
            Dim encryptedBytes() As Byte = Convert.FromBase64String(encryptedtext)

            ' Create the stream.
            Dim ms As New System.IO.MemoryStream
            ' Create the decoder to write to the stream.
            Dim decStream As New Security.Cryptography.CryptoStream(ms,
            _tdes.CreateDecryptor(),
            Security.Cryptography.CryptoStreamMode.Write)

            ' Use the crypto stream to write the byte array to the stream.
            decStream.Write(encryptedBytes, 0, encryptedBytes.Length)
            ' Padding is checked here, so a wrong passphrase usually fails at this step rather
            ' than during Write.
            decStream.FlushFinalBlock()

            ' Convert the plaintext stream to a string.
            Return System.Text.Encoding.Unicode.GetString(ms.ToArray)
        Catch ex As Exception
            Return ""
        End Try
    End Function

End Class
