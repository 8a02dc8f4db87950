' A form built around the grid DataGridView1ALLNOBATCH. Clicking a cell or releasing a key
' recolours the rows so that the row holding a selected cell stands out. Button4 writes the grid
' to an Excel workbook on the desktop. Button1 writes each row's column 5 into
' stockentry.serialno, matching rows by product name in column 0. casestockcurrent looks up pack2
' for each row by the serial number in column 0 and puts a "crates - remainder" text into column
' 6. The database methods share cmd, reader and cnt, and cnt must already be open.
Imports System.Reflection

Public Class productserialupdate
    Dim likeproduct As Decimal
    Dim stockamt As Decimal
    Dim name As String
    Dim add1 As String
    Dim add2 As String
    Dim tin As String
    Dim phone11 As String
    Dim phone2 As String
    Dim city As String
    Dim dl As String
    Dim cst As String
    Dim GST As String
    Dim PARTYDLNO As String
    Dim PANCARD As String
    Dim AADHAR As String
    Dim FLN As String

    ''' <summary>
    ''' Rescans every row instead of only e.RowIndex, so the previously highlighted row goes back to
    ''' white/black. A row counts as selected if any of cells 0 to 5 is selected, so the grid needs
    ''' at least six columns. Otherwise Cells(5) throws.
    ''' </summary>
    Private Sub DataGridView1ALLNOBATCH_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1ALLNOBATCH.CellClick

        For s As Integer = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1

            If DataGridView1ALLNOBATCH.Rows(s).Cells(0).Selected = True Or DataGridView1ALLNOBATCH.Rows(s).Cells(1).Selected = True Or DataGridView1ALLNOBATCH.Rows(s).Cells(2).Selected = True Or DataGridView1ALLNOBATCH.Rows(s).Cells(3).Selected = True Or DataGridView1ALLNOBATCH.Rows(s).Cells(4).Selected = True Or DataGridView1ALLNOBATCH.Rows(s).Cells(5).Selected = True Then
                DataGridView1ALLNOBATCH.Rows(s).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1ALLNOBATCH.Rows(s).DefaultCellStyle.ForeColor = Color.White

            Else
                DataGridView1ALLNOBATCH.Rows(s).DefaultCellStyle.BackColor = Color.White
                DataGridView1ALLNOBATCH.Rows(s).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1ALLNOBATCH.CellContentClick
    End Sub
    ''' <summary>
    ''' Escape closes the whole form, because the grid itself has focus.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1ALLNOBATCH.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        Else
        End If
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Escape here does not close anything. It only moves focus back to the main grid.
    ''' </summary>
    Private Sub DataGridView2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Escape Then
            DataGridView1ALLNOBATCH.Select()
        Else
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub stockreportshort_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus

    End Sub

    Private Sub stockreportshort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Each grid row gets its own query, with column 0 as the serial number. When the first field
    ''' is null or 0, column 0 becomes "" if column 1 is empty and 0 otherwise. Any other result
    ''' fills column 6 with the split of column 5 by pack2.
    ''' </summary>
    Public Sub casestockcurrent()
        Try
            Dim strQUERY1 As String
            strQUERY1 = ""
            For l As Integer = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select 1,pr.pack2 from productname pr where pr.serialno=?", cnt)
                ' OleDb binds parameters by position, so this single value fills the one ? in the
                ' query.
                cmd.Parameters.AddWithValue("@serialno", DataGridView1ALLNOBATCH.Rows(l).Cells(0).Value)

                reader = cmd.ExecuteReader()
                While reader.Read()
                    If IsDBNull(reader.Item(0)) Then


                        If DataGridView1ALLNOBATCH.Rows(l).Cells(1).Value = "" Then
                            DataGridView1ALLNOBATCH.Rows(l).Cells(0).Value = ""
                        Else
                            DataGridView1ALLNOBATCH.Rows(l).Cells(0).Value = 0
                        End If
                    Else


                        If reader.Item(0) = 0 Then
                            If DataGridView1ALLNOBATCH.Rows(l).Cells(1).Value = "" Then
                                DataGridView1ALLNOBATCH.Rows(l).Cells(0).Value = ""
                            Else
                                DataGridView1ALLNOBATCH.Rows(l).Cells(0).Value = 0
                            End If

                        Else

                            Dim value As String = ""
                            Dim surecrateno As Integer = 0
                            Dim surecatonday As Integer = 0
                            Dim num As Double = 0.0
                            ' num3 is one less than the quantity, so the loop below runs once per
                            ' unit. A quantity of 0 gives -1, the loop is skipped, and the result
                            ' is "0 - 0".
                            Dim num3 As Double = Val(DataGridView1ALLNOBATCH.Rows(l).Cells(5).Value) - 1
                            ' Counts units one at a time. Each time the running count reaches
                            ' pack2, it adds a crate and starts the count again. Example: quantity
                            ' 25 and pack2 12 give 25 passes. The count reaches 12 on pass 12 and
                            ' again on pass 24, leaving 1, so the result is "2 - 1". If pack2 is 0
                            ' or negative, the count never matches, so the result is "0 - 25".
                            For p As Double = 0 To num3
                                surecatonday = surecatonday + 1
                                If surecatonday = reader.Item(1) Then
                                    surecrateno = surecrateno + 1
                                    surecatonday = 0

                                End If
                            Next
                            value = CStr(surecrateno) & " - " & CStr(surecatonday)
                            DataGridView1ALLNOBATCH.Rows(l).Cells(6).Value = value
                        End If

                    End If
                End While
                ' An OleDb connection allows only one open reader, so each row's reader is closed
                ' before the next row's query runs.
                reader.Close()
            Next
        Catch ex As Exception
            ' The first failing row stops the loop. Rows after it keep their old column 6.
            MsgBox(ex.Message)
        Finally
            ' Closes the reader when an exception skipped the Close inside the loop.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub DataGridView1ALLNOBATCH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1ALLNOBATCH.KeyPress

    End Sub

    ''' <summary>
    ''' Same highlighting as the click handler, so moving with the arrow keys also moves the grey
    ''' row.
    ''' </summary>
    Private Sub DataGridView1ALLNOBATCH_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1ALLNOBATCH.KeyUp
        For s As Integer = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1

            If DataGridView1ALLNOBATCH.Rows(s).Cells(0).Selected = True Or DataGridView1ALLNOBATCH.Rows(s).Cells(1).Selected = True Or DataGridView1ALLNOBATCH.Rows(s).Cells(2).Selected = True Or DataGridView1ALLNOBATCH.Rows(s).Cells(3).Selected = True Or DataGridView1ALLNOBATCH.Rows(s).Cells(4).Selected = True Or DataGridView1ALLNOBATCH.Rows(s).Cells(5).Selected = True Then
                DataGridView1ALLNOBATCH.Rows(s).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1ALLNOBATCH.Rows(s).DefaultCellStyle.ForeColor = Color.White

            Else
                DataGridView1ALLNOBATCH.Rows(s).DefaultCellStyle.BackColor = Color.White
                DataGridView1ALLNOBATCH.Rows(s).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Starts a new Excel instance, which the Finally block always closes.
        Dim ExcelApp As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.ApplicationClass()

        Dim ExcelWorkBook As Microsoft.Office.Interop.Excel._Workbook = ExcelApp.Workbooks.Add(Type.Missing)

        Dim XlWorkSheet1 As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try
            XlWorkSheet1 = ExcelWorkBook.ActiveSheet
            XlWorkSheet1.Name = "ExportedFromDatGrid"
            Dim initialCount As Integer = 1
            Dim myColumnIndex As Integer = 1
            ' myCount becomes 1 if any cell of the first grid row has an orange background. The
            ' first row's colours decide which columns are exported, so the grid must have at
            ' least one row.
            Dim myCount As Integer = 0
            For myV As Integer = 0 To Me.DataGridView1ALLNOBATCH.Columns.Count - 1
                If Me.DataGridView1ALLNOBATCH.Rows(0).Cells(myV).Style.BackColor = Color.Orange Then
                    myCount = 1
                End If
            Next
            ' Header row. If any column is marked orange, only the orange columns are written,
            ' packed left from Excel column 1. If none is marked, every column is written.
            ' Example: with columns 1 and 3 orange, Excel columns A and B get the headers of grid
            ' columns 1 and 3.
            For colIndex As Integer = 0 To Me.DataGridView1ALLNOBATCH.Columns.Count - 1
                If Me.DataGridView1ALLNOBATCH.Rows(0).Cells(colIndex).Style.BackColor = Color.Orange Then
                    If initialCount = 1 Then
                        XlWorkSheet1.Cells(initialCount, myColumnIndex) = Me.DataGridView1ALLNOBATCH.Columns(colIndex).HeaderText
                    End If
                    myColumnIndex = myColumnIndex + 1
                End If
                If myCount = 0 Then
                    If initialCount = 1 Then
                        XlWorkSheet1.Cells(initialCount, myColumnIndex) = Me.DataGridView1ALLNOBATCH.Columns(colIndex).HeaderText
                    End If
                    myColumnIndex = myColumnIndex + 1
                End If
            Next
            ' Excel cells are 1-based. Data starts on sheet row 2, below the headers, and column
            ' 1.
            myColumnIndex = 1
            initialCount = initialCount + 1
            For rowIndex As Integer = 0 To Me.DataGridView1ALLNOBATCH.Rows.Count - 1
                For colIndex As Integer = 0 To Me.DataGridView1ALLNOBATCH.Columns.Count - 1

                    ' Uses the same column filter as the header loop, so each value lines up under
                    ' its header.
                    If Me.DataGridView1ALLNOBATCH.Rows(0).Cells(colIndex).Style.BackColor = Color.Orange Then
                        ' Empty cells are written as the text 0.00 instead of being left blank.
                        If Me.DataGridView1ALLNOBATCH.Rows(rowIndex).Cells(colIndex).Value <> Nothing Then
                            XlWorkSheet1.Cells(initialCount, myColumnIndex) = Me.DataGridView1ALLNOBATCH.Rows(rowIndex).Cells(colIndex).Value.ToString()
                            myColumnIndex = myColumnIndex + 1
                        Else
                            XlWorkSheet1.Cells(initialCount, myColumnIndex) = "0.00"
                            myColumnIndex = myColumnIndex + 1
                        End If

                    End If
                    If myCount = 0 Then
                        If Me.DataGridView1ALLNOBATCH.Rows(rowIndex).Cells(colIndex).Value <> Nothing Then
                            XlWorkSheet1.Cells(initialCount, myColumnIndex) = Me.DataGridView1ALLNOBATCH.Rows(rowIndex).Cells(colIndex).Value.ToString()
                            myColumnIndex = myColumnIndex + 1
                        Else
                            XlWorkSheet1.Cells(initialCount, myColumnIndex) = "0.00"
                            myColumnIndex = myColumnIndex + 1
                        End If
                    End If


                Next
                ' Returns to the first sheet column before moving to the next sheet row.
                myColumnIndex = 1
                initialCount = initialCount + 1
            Next
            ' Saves as Product_Report.xlsx in the current user's Desktop folder. The success
            ' message appears only after the save returns.
            ExcelWorkBook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\Product_Report.xlsx", Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlNoChange, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value)
            MessageBox.Show("Export Successful")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Closes without saving again and quits Excel, whether the export succeeded or failed.
            ExcelWorkBook.Close(False)
            ExcelApp.Quit()
            ExcelWorkBook = Nothing
            ExcelApp = Nothing
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' As an owned form, softwaresetup stays in front of this form and is minimised and closed
        ' along with it.
        AddOwnedForm(softwaresetup)
        softwaresetup.Show()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens productnameentry as an owned form, the same way as softwaresetup.
        AddOwnedForm(productnameentry)
        productnameentry.Show()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Runs one UPDATE per grid row with no transaction. If a row fails, the message is shown and
    ''' the remaining rows are skipped. Rows already updated keep their new serial numbers. "UPDATE
    ''' SUCCESS" appears only when every row ran.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            For l As Integer = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1

                ' Every stockentry row with this product name gets the same serial number. A name
                ' appearing twice in the grid ends with the later row's value.
                cmd = New OleDb.OleDbCommand("update stockentry set serialno=? where productname=?", cnt)
                ' The parameters are added in the order the ? marks appear, serial first and then
                ' name, because OleDb matches them by position, not by name.
                cmd.Parameters.AddWithValue("@serialno", DataGridView1ALLNOBATCH.Rows(l).Cells(5).Value)
                cmd.Parameters.AddWithValue("@productname", DataGridView1ALLNOBATCH.Rows(l).Cells(0).Value)
                cmd.ExecuteNonQuery()

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        MsgBox("UPDATE SUCCESS")
    End Sub
End Class
