' Stand-in for the MessagingToolkit.QRCode library, which NuGet does not serve: only the member
' that the card editors call, handing the encoding on to the QRCoder package.
Imports System.Drawing
Imports QRCoder

Namespace MessagingToolkit.QRCode.Codec

    Public Class QRCodeEncoder

        Public Function Encode(content As String) As Bitmap
            Using generator As New QRCodeGenerator(), data As QRCodeData = generator.CreateQrCode(content, QRCodeGenerator.ECCLevel.M), code As New QRCoder.QRCode(data)
                Return code.GetGraphic(4)
            End Using
        End Function

    End Class

End Namespace
