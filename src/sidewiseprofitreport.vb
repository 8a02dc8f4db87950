' Lists one chosen name's voucher and journal entries over a date range, totals them, exports the
' grid to an Excel workbook on the desktop, and opens an entry's detail form on click. Load fills
' the name combo box from the productname table. The search button queries voucherhospital by
' username and journalentry by entrytime, both matched to the combo text, and tags each row "VOU"
' or "JNR" in column 10. The totals come from grid columns 3 and 4 once both queries are done. The
' click handler depends on that tag column, and the export depends on the colours of row 0's
' cells.
Imports System.Data.OleDb
Imports System.Reflection
Imports System
Imports System.Runtime.InteropServices.Marshal
Imports System.IO


Public Class sidewiseprofitreport

    Dim totalrec, totvou As Decimal
    Private Sub sidewiseprofitreport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The shared cnt connection must already be open, and the shared reader is closed before
        ' any other command runs on it.
        cmd = New OleDbCommand("select productname from productname order by productname asc", cnt)
        reader = cmd.ExecuteReader
        'populating data from database to combo box using while loop.
        While reader.Read
            cmbsidename.Items.Add(reader(0))
        End While
        reader.Close()


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            totalrec = Nothing
            totvou = Nothing

            ' Resetting the totals and the grid keeps repeated searches from adding onto the
            ' previous results.
            txtclosing.Text = 0
            txtreceiveamt.Text = 0
            txtvoucheramt.Text = 0

            datagrideview1.Rows.Clear()

            ' The dates are written into the SQL as #MM-dd-yyyy# literals, month first, while the
            ' name is bound to the positional ? marker. A literal 0 fills column 3, so vouchers
            ' add nothing to the receipt total, and paymenttype fills both columns 5 and 6.
            cmd = New OleDbCommand("select entryno,entrydate,accountname,0,expamount,paymenttype,paymenttype,chddno,remarks,username from voucherhospital where username=? and entrydate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# order by entrydate asc", cnt)
            cmd.Parameters.AddWithValue("@username", cmbsidename.Text)
            reader = cmd.ExecuteReader

            While reader.Read

                ' Twelve values fill the row, with the source tag in column 10 and "Edit" in
                ' column 11.
                datagrideview1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), "VOU", "Edit")

            End While

            reader.Close()


            ' Journal rows match the name against entrytime. cramt goes to column 3 (receipts) and
            ' dramt to column 4 (vouchers), in the same layout as the voucher rows.
            cmd = New OleDbCommand("select recno,recdate,accountname,cramt,dramt,type,bankname,ddchcardno,remarks,adjustno from journalentry where entrytime=? and recdate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# order by recdate asc", cnt)
            cmd.Parameters.AddWithValue("@entrytime", cmbsidename.Text)
            reader = cmd.ExecuteReader

            While reader.Read

                datagrideview1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), "JNR", "Edit")

            End While

            reader.Close()


            For i = 0 To datagrideview1.Rows.Count - 1
                ' Math.Abs is applied to the running sum after each addition, not to each cell.
                ' Starting from 0, a cell of -50 gives 50, and a next cell of 30 gives 80. Val
                ' turns empty or non-numeric text into 0.
                txtreceiveamt.Text = Math.Abs(Val(txtreceiveamt.Text) + Val(datagrideview1.Rows(i).Cells(3).Value))
                txtvoucheramt.Text = Math.Abs(Val(txtvoucheramt.Text) + Val(datagrideview1.Rows(i).Cells(4).Value))

            Next
            ' The closing figure is receipts minus vouchers, for example 500 - 320 = 180.
            txtclosing.Text = (Val(txtreceiveamt.Text) - Val(txtvoucheramt.Text))

        Catch ex As Exception
            ' Rows added before a failure stay in the grid, and the totals may be partly computed.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Needs Excel installed, since the workbook is built through Office interop.
        Dim excelapplication As New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim workbook As Microsoft.Office.Interop.Excel._Workbook = excelapplication.Workbooks.Add(Type.Missing)
        Dim sheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing


        Try
            sheet = workbook.ActiveSheet
            sheet.Name = "ExportedFromDatGrid"

            ' storing header part in Excel
            Dim dataGridViewRow_index As Integer = 1
            Dim dataGridViewCell_index As Integer = 1
            ' isblnk becomes 1 if any cell in row 0 is orange. In that case only orange columns
            ' are exported; otherwise every column is. An empty grid makes Rows(0) throw, which
            ' the Catch reports.
            Dim isblnk As Integer = 0
            For i As Integer = 0 To datagrideview1.Columns.Count - 1
                If datagrideview1.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    isblnk = 1
                End If

            Next
            ' The header row is written once here, using the same column choice the data rows will
            ' use.
            For k As Integer = 0 To datagrideview1.Columns.Count - 1
                If datagrideview1.Rows(0).Cells(k).Style.BackColor = Color.Orange Then

                    If dataGridViewRow_index = 1 Then
                        sheet.Cells(dataGridViewRow_index, dataGridViewCell_index) = datagrideview1.Columns(k).HeaderText

                    End If
                    dataGridViewCell_index = dataGridViewCell_index + 1
                End If
                If isblnk = 0 Then
                    If dataGridViewRow_index = 1 Then
                        sheet.Cells(dataGridViewRow_index, dataGridViewCell_index) = datagrideview1.Columns(k).HeaderText
                    End If
                    dataGridViewCell_index = dataGridViewCell_index + 1
                End If

            Next

            dataGridViewCell_index = 1
            ' Data starts in sheet row 2, column 1, below the header.
            dataGridViewRow_index = dataGridViewRow_index + 1

            ' storing Each row and column value to excel sheet
            For i As Integer = 0 To datagrideview1.Rows.Count - 1
                For j As Integer = 0 To datagrideview1.Columns.Count - 1
                    ' Every row is filtered by row 0's colours, so all exported rows share the
                    ' same set of columns.
                    If datagrideview1.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' A value of Nothing, a database null, or one that compares equal to Nothing
                        ' such as 0 or an empty string, is written as "0.00".
                        If Not IsDBNull(datagrideview1.Rows(i).Cells(j).Value) AndAlso datagrideview1.Rows(i).Cells(j).Value <> Nothing Then
                            sheet.Cells(dataGridViewRow_index, dataGridViewCell_index) = (datagrideview1.Rows(i).Cells(j).Value).ToString()
                            dataGridViewCell_index = dataGridViewCell_index + 1

                        Else
                            sheet.Cells(dataGridViewRow_index, dataGridViewCell_index) = "0.00"

                            dataGridViewCell_index = dataGridViewCell_index + 1

                        End If
                    End If
                    If isblnk = 0 Then
                        If Not IsDBNull(datagrideview1.Rows(i).Cells(j).Value) AndAlso datagrideview1.Rows(i).Cells(j).Value <> Nothing Then

                            sheet.Cells(dataGridViewRow_index, dataGridViewCell_index) = (datagrideview1.Rows(i).Cells(j).Value).ToString()
                            dataGridViewCell_index = dataGridViewCell_index + 1
                        Else
                            sheet.Cells(dataGridViewRow_index, dataGridViewCell_index) = "0.00"

                            dataGridViewCell_index = dataGridViewCell_index + 1

                        End If
                    End If
                Next
                ' The sheet column goes back to 1 for each new grid row.
                dataGridViewCell_index = 1
                dataGridViewRow_index = dataGridViewRow_index + 1

            Next

            ' Save to destop with file name

            workbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\SIDE_WISE_REPORT.xlsx")
            ' Reaching this message means SaveAs returned after writing SIDE_WISE_REPORT.xlsx to
            ' the desktop.
            MessageBox.Show("Export Successfull-> SIDE_WISE_REPORT")

        Catch generatedExceptionName As Exception
            MessageBox.Show(generatedExceptionName.Message)
        Finally
            ' Quit runs whether the export succeeded or failed, so the Excel instance started
            ' above is always asked to close.
            excelapplication.Quit()
            workbook = Nothing
            excelapplication = Nothing
        End Try

    End Sub

    Private Sub datagrideview1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles datagrideview1.CellContentClick
        ' The tag in column 10 picks the detail form. AddOwnedForm ties the child to this form,
        ' and the entry number from column 0 is set only after Show, so the child's Load event has
        ' already run by then.
        If datagrideview1.CurrentRow.Cells(10).Value = "VOU" Then
            Dim child As voucherproperties
            child = New voucherproperties()
            Me.AddOwnedForm(child)
            child.Show()
            child.txtentryno.Text = datagrideview1.CurrentRow.Cells(0).Value
        End If
        If datagrideview1.CurrentRow.Cells(10).Value = "JNR" Then
            Dim child As journalentryproperties
            child = New journalentryproperties()
            Me.AddOwnedForm(child)
            child.Show()
            child.txtentryno.Text = datagrideview1.CurrentRow.Cells(0).Value

        End If
        If datagrideview1.CurrentRow.Cells(10).Value = "MRT" Then
            Dim child As receiptproperties
            child = New receiptproperties()
            Me.AddOwnedForm(child)
            child.Show()
            child.txtentryno.Text = datagrideview1.CurrentRow.Cells(0).Value

        End If
    End Sub

End Class
