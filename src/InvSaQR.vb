' Builds an invoice QR code from five fields. GetBase64 turns each field into a tag-length-value
' record through getTlvVAlue, using tags 1 to 5 in order, then joins the records and
' Base64-encodes them. GetQRbyt renders that text with QRCoder at error correction level Q and 20
' pixels per module. It returns the image as a byte array, or Nothing if any step throws.
Imports QRCoder
Public Class InvSaQR

    Public Function GetQRbyt(sellername As String, vatregistration As String, timestamp As String, invoiceamount As String, vatamoun As String) As Byte()
        Try
            ''invoice string
            Dim tohash = GetBase64(sellername, vatregistration, timestamp, invoiceamount, vatamoun)
            Using qrGenerator As New QRCodeGenerator()
                Using qrCodeData = qrGenerator.CreateQrCode(tohash, QRCodeGenerator.ECCLevel.Q)
                    Using qrCode As New QRCode(qrCodeData)
                        Using qrCodeImage As Bitmap = qrCode.GetGraphic(20)
                            Dim conv As New ImageConverter()
                            Dim data = CType(conv.ConvertTo(qrCodeImage, GetType(Byte())), Byte())
                            Return data
                        End Using
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetBase64(sellername As String, vatregistration As String, timestamp As String, invoiceamount As String, vatamoun As String) As String
        Dim first As Byte() = getTlvVAlue("1", sellername)
        Dim second As Byte() = getTlvVAlue("2", vatregistration)
        Dim threeth As Byte() = getTlvVAlue("3", timestamp)
        Dim fourth As Byte() = getTlvVAlue("4", invoiceamount)
        Dim fifth As Byte() = getTlvVAlue("5", vatamoun)
        Dim tlvArray As Byte() = first.Concat(second).Concat(threeth).Concat(fourth).Concat(fifth).ToArray()
        Dim qrCodeAsBase64 As String = Convert.ToBase64String(tlvArray)
        Return qrCodeAsBase64
    End Function
    Public Function getTlvVAlue(tagnums As String, tagvalue As String) As Byte()
        '1- seller name ,2- vat registration ,3- time stamp,4- invoice amount ,5- vat amount
        Dim tagnumbyte As Byte() = {tagnums}.Select(Function(e) Byte.Parse(e)).ToArray()
        Dim tagvaluebyte As Byte() = System.Text.Encoding.UTF8.GetBytes(tagvalue)
        ' The length byte counts UTF-8 bytes, not characters: Shop gives 01 04 53 68 6F 70, while
        ' a five-letter Arabic name takes ten bytes; a value over 255 bytes makes Byte.Parse throw
        ' OverflowException, which GetQRbyt turns into Nothing.
        Dim tagvaluelengthbyte As Byte() = {tagvaluebyte.Length.ToString()}.Select(Function(e) Byte.Parse(e)).ToArray()
        Dim sellerNameTag As Byte() = tagnumbyte.Concat(tagvaluelengthbyte).Concat(tagvaluebyte).ToArray()
        Return sellerNameTag
    End Function
End Class
