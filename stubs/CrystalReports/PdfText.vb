' Stands in for Crystal Reports' export to PDF: writes a report's text lines as pages of a PDF file
' through the PdfPig package.
Imports System.Collections.Generic
Imports System.Text
Imports UglyToad.PdfPig.Content
Imports UglyToad.PdfPig.Core
Imports UglyToad.PdfPig.Fonts.Standard14Fonts
Imports UglyToad.PdfPig.Writer

Namespace Global.CrystalDecisions.Shared

    Friend Module PdfText
        Private Const size As Double = 9, leading As Double = 12, margin As Double = 40
        ' Courier is monospaced: each character is 0.6 of the font size wide (A4 is 595 x 842 points).
        Private ReadOnly perline As Integer = CInt(Math.Floor((595 - 2 * margin) / (0.6 * size)))

        Friend Function Write(ByVal lines As List(Of String)) As Byte()
            Dim builder As New PdfDocumentBuilder()
            Dim font = builder.AddStandard14Font(Standard14Font.Courier)
            Dim bold = builder.AddStandard14Font(Standard14Font.CourierBold)
            Dim page As PdfPageBuilder = Nothing
            Dim y As Double = 0
            For i As Integer = 0 To lines.Count - 1
                For Each s As String In Cut(Plain(lines(i)), perline)
                    If page Is Nothing OrElse y < margin Then
                        page = builder.AddPage(PageSize.A4)
                        y = 842 - margin - leading
                    End If
                    If s <> "" Then page.AddText(s, size, New PdfPoint(margin, y), If(i = 0, bold, font))
                    y -= leading
                Next
            Next
            Return builder.Build()
        End Function

        ' A line cut into pieces of at most n characters (an empty line stays one empty piece).
        Friend Function Cut(ByVal s As String, ByVal n As Integer) As List(Of String)
            Dim parts As New List(Of String)
            n = Math.Max(n, 1)
            Do
                Dim part As String = If(s.Length > n, s.Substring(0, n), s)
                parts.Add(part)
                s = s.Substring(part.Length)
            Loop While s <> ""
            Return parts
        End Function

        ' The standard PDF fonts hold only Latin characters: others are written as "?".
        Private Function Plain(ByVal s As String) As String
            Dim sb As New StringBuilder(s.Length)
            For Each c As Char In s
                sb.Append(If(c >= " "c AndAlso c <= "~"c, c, "?"c))
            Next
            Return sb.ToString()
        End Function
    End Module

End Namespace
