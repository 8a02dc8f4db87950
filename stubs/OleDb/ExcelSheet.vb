' Stands in for the ACE OLE DB provider's Excel part (Extended Properties=Excel 12.0): a connection
' whose Extended Properties name Excel reads its Data Source as a workbook through NPOI, and
' "select * from [Sheet$]" gives that sheet's rows: the first row holds the column names (an empty
' one is F1, F2 and so on), each later row is a row of values, an empty cell is DBNull. A column is
' Double where every value in it is a number, Date where every one is a date, else String.
Imports System.Text.RegularExpressions
Imports NPOI.SS.UserModel

Namespace Global.System.Data.OleDb

    Friend Module ExcelSheet

        Friend Function Run(path As String, sql As String) As JetResult
            Dim m = Regex.Match(sql, "^\s*select\s+\*\s+from\s+\[?([^\]$]+)\$\]?\s*$", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New OleDbException("Only 'select * from [Sheet$]' is read from an Excel file.")
            Dim book As IWorkbook
            Using fs As New IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
                book = WorkbookFactory.Create(fs)
            End Using
            Dim sheet = book.GetSheet(m.Groups(1).Value)
            If sheet Is Nothing Then Throw New OleDbException("The Microsoft Access database engine could not find the object '" & m.Groups(1).Value & "$'.")
            Dim r As New JetResult
            Dim head = sheet.GetRow(sheet.FirstRowNum)
            Dim n = If(head Is Nothing, 0, CInt(head.LastCellNum))
            For c = 0 To n - 1
                Dim v = Value(head.GetCell(c))
                r.Names.Add(If(v Is DBNull.Value, "F" & (c + 1), CStr(v)))
            Next
            For i = sheet.FirstRowNum + 1 To sheet.LastRowNum
                Dim row = sheet.GetRow(i)
                Dim vals(n - 1) As Object
                For c = 0 To n - 1
                    vals(c) = If(row Is Nothing, DBNull.Value, Value(row.GetCell(c)))
                Next
                If Array.Exists(vals, Function(v) v IsNot DBNull.Value) Then r.Rows.Add(vals)
            Next
            ReDim r.Types(n - 1)
            For c = 0 To n - 1
                Dim col = r.Rows.ConvertAll(Function(x) x(c)).FindAll(Function(v) v IsNot DBNull.Value)
                r.Types(c) = If(col.Count > 0 AndAlso col.TrueForAll(Function(v) TypeOf v Is Double), GetType(Double),
                             If(col.Count > 0 AndAlso col.TrueForAll(Function(v) TypeOf v Is Date), GetType(Date), GetType(String)))
                For Each x In r.Rows
                    If r.Types(c) Is GetType(String) AndAlso x(c) IsNot DBNull.Value Then x(c) = Convert.ToString(x(c))
                Next
            Next
            Return r
        End Function

        Private Function Value(cell As ICell) As Object
            If cell Is Nothing Then Return DBNull.Value
            Select Case If(cell.CellType = CellType.Formula, cell.CachedFormulaResultType, cell.CellType)
                Case CellType.Numeric
                    If DateUtil.IsCellDateFormatted(cell) Then Return cell.DateCellValue
                    Return cell.NumericCellValue
                Case CellType.String
                    If cell.StringCellValue = "" Then Return DBNull.Value
                    Return cell.StringCellValue
                Case CellType.Boolean
                    Return cell.BooleanCellValue.ToString()
                Case Else
                    Return DBNull.Value
            End Select
        End Function

    End Module

End Namespace
