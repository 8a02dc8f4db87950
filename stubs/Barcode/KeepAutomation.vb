' Stands in for KeepAutomation.Barcode, a library that writes barcode images: a BarCode draws its
' CodeToEncode as a QR code through ZXing.Net on an X by Y pixel image, inside the margins, with
' the text under it when DisplayText is set, and saves it in ImageFormat. Orientation and
' BarcodeUnit keep their values; the image is drawn upright, in pixels.
Imports System.Drawing
Imports System.Drawing.Imaging

Namespace KeepAutomation.Barcode

    Public Enum Symbology
        QRCode
    End Enum

    Public Enum Orientation
        Degree0
        Bottom
    End Enum

    Public Enum BarcodeUnit
        Pixel
        Pixcel = Pixel
    End Enum

End Namespace

Namespace KeepAutomation.Barcode.Crystal

    Public Class BarCode
        Public Property Symbology As KeepAutomation.Barcode.Symbology
        Public Property CodeToEncode As String
        Public Property X As Single
        Public Property Y As Single
        Public Property TopMargin As Single
        Public Property BottomMargin As Single
        Public Property LeftMargin As Single
        Public Property RightMargin As Single
        Public Property DisplayText As Boolean
        Public Property Orientation As KeepAutomation.Barcode.Orientation
        Public Property BarcodeUnit As KeepAutomation.Barcode.BarcodeUnit
        Public Property ImageFormat As ImageFormat = ImageFormat.Png
        Public Property TextFont As Font = New Font("Arial", 10)

        Public Sub generateBarcodeToImageFile(fileName As String)
            Using bmp As New Bitmap(CInt(X), CInt(Y)), g = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                Dim textHeight = If(DisplayText, CInt(Math.Ceiling(g.MeasureString(CodeToEncode, TextFont).Height)), 0)
                Dim side = CInt(Math.Min(X - LeftMargin - RightMargin, Y - TopMargin - BottomMargin - textHeight))
                Dim writer As New ZXing.BarcodeWriter With {.Format = ZXing.BarcodeFormat.QR_CODE}
                writer.Options.Width = side
                writer.Options.Height = side
                writer.Options.Margin = 0
                Using code = writer.Write(CodeToEncode)
                    g.DrawImage(code, CInt(LeftMargin + (X - LeftMargin - RightMargin - code.Width) / 2), CInt(TopMargin), code.Width, code.Height)
                    If DisplayText Then
                        Dim f As New StringFormat With {.Alignment = StringAlignment.Center}
                        g.DrawString(CodeToEncode, TextFont, Brushes.Black, New RectangleF(0, TopMargin + code.Height, X, textHeight), f)
                    End If
                End Using
                Using fs As New IO.FileStream(fileName, IO.FileMode.Create)
                    bmp.Save(fs, ImageFormat)
                End Using
            End Using
        End Sub
    End Class

End Namespace
