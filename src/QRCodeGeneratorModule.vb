''' <summary>
''' QR codes for bills, job cards, reports and certificates, through the QRCoder package.
''' </summary>
Module QRCodeGeneratorModule

    ''' <summary>
    ''' Returns the PNG bytes of a QR code image of the text.
    ''' </summary>
    Public Function GenerateQRCode(ByVal text As String) As Byte()
        Dim qrGenerator As New QRCoder.QRCodeGenerator()
        Dim qrCodeData As QRCoder.QRCodeData = qrGenerator.CreateQrCode(text, QRCoder.QRCodeGenerator.ECCLevel.Q)
        Dim qrCode As New QRCoder.PngByteQRCode(qrCodeData)
        Return qrCode.GetGraphic(20)
    End Function

End Module
