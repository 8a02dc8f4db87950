' Stands in for GenCode128, a library that draws Code 128 barcodes: the bars come from ZXing.Net's
' Code 128 encoder and are drawn here BarWeight pixels per module.
Imports System.Drawing

Namespace GenCode128

    Public NotInheritable Class Code128Rendering
        ' Bars are 50 pixels high per unit of weight; the quiet zone is 10 modules each side.
        Public Shared Function MakeBarcodeImage(InputData As String, BarWeight As Integer, AddQuietZone As Boolean) As Image
            Dim bars = New ZXing.OneD.Code128Writer().encode(InputData)
            Dim quiet = If(AddQuietZone, 10, 0)
            Dim bmp As New Bitmap((bars.Length + 2 * quiet) * BarWeight, 50 * BarWeight)
            Using g = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                For i = 0 To bars.Length - 1
                    If bars(i) Then g.FillRectangle(Brushes.Black, (quiet + i) * BarWeight, 0, BarWeight, bmp.Height)
                Next
            End Using
            Return bmp
        End Function
    End Class

End Namespace
