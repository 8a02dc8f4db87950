' Stands in for Microsoft Excel's automation library (Microsoft.Office.Interop.Excel), which drives
' the Excel program, a host program that can't be had here. Only the members the program calls:
' an Application holds workbooks, a workbook holds sheets and their cells in memory (an NPOI
' workbook), Workbooks.Open reads a real .xlsx file and SaveAs writes one. SaveWorkspace saves each
' workbook that was opened from a file back to that file. Excel's window is not shown.
Imports System.IO
Imports System.Runtime.InteropServices
Imports NPOI.SS.UserModel
Imports NPOI.XSSF.UserModel

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlSaveAsAccessMode
        xlNoChange = 1
    End Enum

    Public Class _Application
        Public ReadOnly Property Workbooks As New Workbooks
        Public Property Visible As Boolean
        Public Property DisplayAlerts As Boolean = True

        Public ReadOnly Property Application As _Application
            Get
                Return Me
            End Get
        End Property

        Public Sub SaveWorkspace(Optional Filename As Object = Nothing)
            For Each wb In Workbooks.books
                If wb.FullName IsNot Nothing Then wb.SaveAs(wb.FullName)
            Next
        End Sub

        ' Workbooks left unsaved are dropped, as Excel does when it quits without asking.
        Public Sub Quit()
            Workbooks.books.Clear()
        End Sub
    End Class

    <ProgId("Excel.Application")>
    Public Class Application
        Inherits _Application
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks
        Friend ReadOnly books As New List(Of Workbook)

        ' A new workbook has one empty sheet, Sheet1.
        Public Function Add(Optional Template As Object = Nothing) As Workbook
            Dim wb As New Workbook(New XSSFWorkbook(), Nothing) With {.owner = Me}
            wb.book.CreateSheet("Sheet1")
            books.Add(wb)
            Return wb
        End Function

        Public Function Open(Filename As String) As Workbook
            Dim wb As Workbook
            Dim full = onDisk(Filename)
            Using fs As New FileStream(full, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                wb = New Workbook(New XSSFWorkbook(fs), full) With {.owner = Me}
            End Using
            books.Add(wb)
            Return wb
        End Function
    End Class

    Friend Module Files
        ' Excel's file names ignore case, as Windows' do: a name that differs only in case names the
        ' file that is there.
        Friend Function onDisk(name As String) As String
            Dim full = Path.GetFullPath(name)
            Dim dir = Path.GetDirectoryName(full)
            If File.Exists(full) OrElse Not Directory.Exists(dir) Then Return full
            For Each f In Directory.GetFiles(dir)
                If String.Equals(Path.GetFileName(f), Path.GetFileName(full), StringComparison.OrdinalIgnoreCase) Then Return f
            Next
            Return full
        End Function
    End Module

    Public Class _Workbook
        Friend ReadOnly book As XSSFWorkbook
        Friend FullName As String
        Friend owner As Workbooks

        Friend Sub New(book As XSSFWorkbook, fullName As String)
            Me.book = book
            Me.FullName = fullName
        End Sub

        Private dates As ICellStyle

        ' Dates are shown day first, as the program writes them.
        Friend Function dateStyle() As ICellStyle
            If dates Is Nothing Then
                dates = book.CreateCellStyle()
                dates.DataFormat = book.CreateDataFormat().GetFormat("dd-mm-yyyy")
            End If
            Return dates
        End Function

        Public ReadOnly Property ActiveSheet As Object
            Get
                Return New Worksheet(Me, book.GetSheetAt(book.ActiveSheetIndex))
            End Get
        End Property

        Public ReadOnly Property Worksheets As Sheets
            Get
                Return New Sheets(Me)
            End Get
        End Property

        Public Sub SaveAs(Optional Filename As Object = Nothing, Optional FileFormat As Object = Nothing, Optional Password As Object = Nothing,
                          Optional WriteResPassword As Object = Nothing, Optional ReadOnlyRecommended As Object = Nothing,
                          Optional CreateBackup As Object = Nothing, Optional AccessMode As XlSaveAsAccessMode = XlSaveAsAccessMode.xlNoChange,
                          Optional ConflictResolution As Object = Nothing, Optional AddToMru As Object = Nothing,
                          Optional TextCodepage As Object = Nothing, Optional TextVisualLayout As Object = Nothing, Optional Local As Object = Nothing)
            Dim bytes As Byte()
            Using ms As New MemoryStream()
                book.Write(ms, True)
                bytes = ms.ToArray()
            End Using
            FullName = onDisk(CStr(Filename))
            File.WriteAllBytes(FullName, bytes)
        End Sub

        Public Sub Save()
            SaveAs(FullName)
        End Sub

        ' Closing with SaveChanges True saves the workbook under its name first.
        Public Sub Close(Optional SaveChanges As Object = Nothing, Optional Filename As Object = Nothing, Optional RouteWorkbook As Object = Nothing)
            If SaveChanges IsNot Nothing AndAlso CBool(SaveChanges) Then SaveAs(If(Filename, FullName))
            owner.books.Remove(CType(Me, Workbook))
        End Sub
    End Class

    Public Class Workbook
        Inherits _Workbook
        Friend Sub New(book As XSSFWorkbook, fullName As String)
            MyBase.New(book, fullName)
        End Sub
    End Class

    ' Worksheets(i) counts from 1, or names a sheet.
    Public Class Sheets
        Private ReadOnly wb As _Workbook
        Friend Sub New(wb As _Workbook)
            Me.wb = wb
        End Sub

        Default Public ReadOnly Property Item(Index As Object) As Object
            Get
                Dim s = If(TypeOf Index Is String, wb.book.GetSheet(CStr(Index)), wb.book.GetSheetAt(CInt(Index) - 1))
                If s Is Nothing Then Throw New COMException("Invalid index.")
                Return New Worksheet(wb, s)
            End Get
        End Property
    End Class

    Public Class _Worksheet
        Friend ReadOnly sheet As ISheet
        Friend ReadOnly wb As _Workbook

        Friend Sub New(wb As _Workbook, sheet As ISheet)
            Me.wb = wb
            Me.sheet = sheet
        End Sub

        Public Property Name As String
            Get
                Return sheet.SheetName
            End Get
            Set(value As String)
                wb.book.SetSheetName(wb.book.GetSheetIndex(sheet), value)
            End Set
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 0, 0)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Inherits _Worksheet
        Friend Sub New(wb As _Workbook, sheet As ISheet)
            MyBase.New(wb, sheet)
        End Sub
    End Class

    ' Cells is the range of all cells; Cells(row, column), counted from 1, is one cell.
    Public Class Range
        Private ReadOnly ws As _Worksheet
        Private ReadOnly r, c As Integer

        Friend Sub New(ws As _Worksheet, r As Integer, c As Integer)
            Me.ws = ws
            Me.r = r
            Me.c = c
        End Sub

        Default Public Property Item(RowIndex As Object, ColumnIndex As Object) As Object
            Get
                Return New Range(ws, r + CInt(RowIndex) - 1, c + CInt(ColumnIndex) - 1)
            End Get
            Set(value As Object)
                Dim cell As New Range(ws, r + CInt(RowIndex) - 1, c + CInt(ColumnIndex) - 1)
                cell.Value = If(TypeOf value Is Range, DirectCast(value, Range).Value, value)
            End Set
        End Property

        ' Numbers come back as Double, dates as Date, text as String and an empty cell as Nothing.
        Public Property Value As Object
            Get
                Dim row = ws.sheet.GetRow(r)
                Dim cell = If(row Is Nothing, Nothing, row.GetCell(c))
                If cell Is Nothing Then Return Nothing
                Select Case If(cell.CellType = CellType.Formula, cell.CachedFormulaResultType, cell.CellType)
                    Case CellType.Numeric
                        If DateUtil.IsCellDateFormatted(cell) Then Return cell.DateCellValue
                        Return cell.NumericCellValue
                    Case CellType.String
                        Return cell.StringCellValue
                    Case CellType.Boolean
                        Return cell.BooleanCellValue
                    Case Else
                        Return Nothing
                End Select
            End Get
            Set(value As Object)
                Dim row = If(ws.sheet.GetRow(r), ws.sheet.CreateRow(r))
                Dim cell = If(row.GetCell(c), row.CreateCell(c))
                If value Is Nothing OrElse TypeOf value Is DBNull Then
                    cell.SetBlank()
                ElseIf TypeOf value Is Boolean Then
                    cell.SetCellValue(CBool(value))
                ElseIf TypeOf value Is Date Then
                    cell.SetCellValue(CDate(value))
                    If Not DateUtil.IsCellDateFormatted(cell) Then cell.CellStyle = ws.wb.dateStyle()
                ElseIf IsNumeric(value) AndAlso Not TypeOf value Is String Then
                    cell.SetCellValue(CDbl(value))
                Else
                    cell.SetCellValue(value.ToString())
                End If
            End Set
        End Property
    End Class

End Namespace
