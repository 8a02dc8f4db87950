' Builds a payment ledger for a date range from two OleDb tables: test bookings in sampleentry and
' money receipts in moneyreceiptamt, both loaded into one grid. Receipt rows are padded with
' literal zeros so that their received amount, cash and other-pay values land in the same grid
' columns as a booking's paid, cash and other-pay figures, which lets one summing loop total both
' kinds of row. Every handler uses the shared connection object's command, reader and open
' connection, so each reader is closed before the next command runs. The grid can then be exported
' through Office interop to an Excel workbook on the desktop.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports Microsoft.Office.Interop
Partial Public Class pateintledzerpatho
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its text sets the report mode: exactly "CASH" lists cash payments, and any other value is
    ''' matched against sampleentry.otherpaytype.
    ''' </summary>
    Friend WithEvents cmbotherpaytype As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker1to As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1from As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Holds a copy of the running paid total that is in txtpaiamt after each row.
    ''' </summary>
    Friend WithEvents txttotalapy As System.Windows.Forms.TextBox
    Friend WithEvents txtotherpay As System.Windows.Forms.TextBox
    Friend WithEvents txtcashpay As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1testbooking As System.Windows.Forms.DataGridView
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox
    Friend WithEvents txtduesamt As System.Windows.Forms.TextBox
    Friend WithEvents txtpaiamt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Bank name used to filter money receipts when the mode is not CASH.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Reloads the grid and the totals for the chosen period and picks rows by payment kind. Totals
    ''' are worked out from the grid after loading, so the boxes match exactly the rows shown.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If cmbotherpaytype.Text = "CASH" Then
            GroupBox1.Show()
            DataGridView1testbooking.Show()
            Try
                ' Totals are reset first because the summing loop below adds onto whatever the
                ' boxes already hold.
                txtnetamt.Text = 0
                txtpaiamt.Text = 0
                txtduesamt.Text = 0
                txtcashpay.Text = 0
                txtotherpay.Text = 0

                DataGridView1testbooking.Rows.Clear()
                ' Dates go in as #MM-dd-yyyy# literals, month first, so the range does not depend
                ' on the machine's culture. The 21 selected columns fill the grid columns in this
                ' order.
                connection.cmd = New OleDbCommand("select idno,patientregno,receivedate,paitentname,totalamt,disper,disamt,netamt,paidamt,dueamt,cashpay,otherpay,otherpaytype,manualregno,ageday,ageyeear,geneder,phone1,add1,selectdoctor,person from sampleentry where cashpay>0 and receivedate between #" + DateTimePicker1from.Value.ToString("MM-dd-yyyy") + "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by receivedate asc", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read

                    DataGridView1testbooking.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12), connection.reader(13), connection.reader(14), connection.reader(15), connection.reader(16), connection.reader(17), connection.reader(18), connection.reader(19), connection.reader(20))


                Loop
                ' Closed here because the next command runs on the same shared connection.
                connection.reader.Close()
                ' Receipt rows fill only 14 grid columns. The zeros put recamt in the paid column
                ' (8) and 0 in net (7) and due (9), and bankname and typeof fall into columns 12
                ' and 13.
                connection.cmd = New OleDbCommand("select recno,regno,recdate,pateintname,0,0,0,0,recamt,0,cashpay,otherpay,bankname,typeof from moneyreceiptamt where cashpay>0 and recdate between ? and ? order by recdate asc", connection.cnt)
                ' OleDb binds ? placeholders by position, not by name, so the from-date must be
                ' added before the to-date.
                connection.cmd.Parameters.AddWithValue("@fromdate", DateTimePicker1from.Value.Date)
                connection.cmd.Parameters.AddWithValue("@todate", DateTimePicker1to.Value.Date)
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read

                    DataGridView1testbooking.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12), connection.reader(13))


                Loop
                connection.reader.Close()
                ' Sums columns 7 to 11 over every row, and Val turns empty or non-numeric cells
                ' into 0. For example, a booking with net 1000, paid 800 and due 200, plus a
                ' receipt of 200, gives net 1000, paid 1000 and due 200.
                For TTTTTTTT = 0 To DataGridView1testbooking.Rows.Count - 1
                    txtnetamt.Text = Val(txtnetamt.Text) + (Val(DataGridView1testbooking.Rows(TTTTTTTT).Cells(7).Value))
                    txtpaiamt.Text = Val(txtpaiamt.Text) + (Val(DataGridView1testbooking.Rows(TTTTTTTT).Cells(8).Value))
                    txtduesamt.Text = Val(txtduesamt.Text) + (Val(DataGridView1testbooking.Rows(TTTTTTTT).Cells(9).Value))
                    txtcashpay.Text = Val(txtcashpay.Text) + (Val(DataGridView1testbooking.Rows(TTTTTTTT).Cells(10).Value))
                    txtotherpay.Text = Val(txtotherpay.Text) + (Val(DataGridView1testbooking.Rows(TTTTTTTT).Cells(11).Value))

                    txttotalapy.Text = Val(txtpaiamt.Text)
                    ' Rows whose net and paid values differ are highlighted. In the example both
                    ' the booking (1000 against 800) and the receipt (0 against 200) turn
                    ' MistyRose, as does any receipt with a nonzero amount.
                    If DataGridView1testbooking.Rows(TTTTTTTT).Cells(7).Value <> DataGridView1testbooking.Rows(TTTTTTTT).Cells(8).Value Then
                        DataGridView1testbooking.Rows(TTTTTTTT).DefaultCellStyle.BackColor = Color.MistyRose
                    Else
                        DataGridView1testbooking.Rows(TTTTTTTT).DefaultCellStyle.BackColor = Color.White
                    End If
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            GroupBox1.Show()
            DataGridView1testbooking.Show()
            Try
                txtnetamt.Text = 0
                txtpaiamt.Text = 0
                txtduesamt.Text = 0
                txtcashpay.Text = 0
                txtotherpay.Text = 0
                DataGridView1testbooking.Rows.Clear()
                ' Same booking query as the cash branch, but filtered on the chosen other-payment
                ' type instead of cashpay > 0.
                connection.cmd = New OleDbCommand("select idno,patientregno,receivedate,paitentname,totalamt,disper,disamt,netamt,paidamt,dueamt,cashpay,otherpay,otherpaytype,manualregno,ageday,ageyeear,geneder,phone1,add1,selectdoctor,person from sampleentry where otherpaytype=? and receivedate between #" + DateTimePicker1from.Value.ToString("MM-dd-yyyy") + "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by receivedate asc", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@otherpaytype", cmbotherpaytype.Text)
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read

                    DataGridView1testbooking.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12), connection.reader(13), connection.reader(14), connection.reader(15), connection.reader(16), connection.reader(17), connection.reader(18), connection.reader(19), connection.reader(20))


                Loop
                connection.reader.Close()
                ' Receipts here are filtered on the bank name from ComboBox1, not on the
                ' payment-type combo, and only rows with a positive other-pay amount are kept.
                connection.cmd = New OleDbCommand("select recno,regno,recdate,pateintname,0,0,0,0,recamt,0,cashpay,otherpay,bankname,typeof from moneyreceiptamt where otherpay>0 and bankname=? and recdate between ? and ? order by recdate asc", connection.cnt)
                ' These are added in the order the ? marks appear: bank name, then from-date, then
                ' to-date.
                connection.cmd.Parameters.AddWithValue("@bankname", ComboBox1.Text)
                connection.cmd.Parameters.AddWithValue("@fromdate", DateTimePicker1from.Value.Date)
                connection.cmd.Parameters.AddWithValue("@todate", DateTimePicker1to.Value.Date)
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read

                    DataGridView1testbooking.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12), connection.reader(13))


                Loop
                connection.reader.Close()
                ' Uses the same totalling and highlighting as the cash branch.
                For tttt = 0 To DataGridView1testbooking.Rows.Count - 1

                    txtnetamt.Text = Val(txtnetamt.Text) + (Val(DataGridView1testbooking.Rows(tttt).Cells(7).Value))
                    txtpaiamt.Text = Val(txtpaiamt.Text) + (Val(DataGridView1testbooking.Rows(tttt).Cells(8).Value))
                    txtduesamt.Text = Val(txtduesamt.Text) + (Val(DataGridView1testbooking.Rows(tttt).Cells(9).Value))
                    txtcashpay.Text = Val(txtcashpay.Text) + (Val(DataGridView1testbooking.Rows(tttt).Cells(10).Value))
                    txtotherpay.Text = Val(txtotherpay.Text) + (Val(DataGridView1testbooking.Rows(tttt).Cells(11).Value))

                    txttotalapy.Text = Val(txtpaiamt.Text)
                    If DataGridView1testbooking.Rows(tttt).Cells(7).Value <> DataGridView1testbooking.Rows(tttt).Cells(8).Value Then
                        DataGridView1testbooking.Rows(tttt).DefaultCellStyle.BackColor = Color.MistyRose
                    Else
                        DataGridView1testbooking.Rows(tttt).DefaultCellStyle.BackColor = Color.White
                    End If
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Exports the grid to a new workbook saved on the desktop. Which columns are exported depends
    ''' on the first row's cell colours: if any cell in row 0 has an orange back colour, only the
    ''' orange columns go out; otherwise every column does. If the grid has no rows, Rows(0) throws,
    ''' the message is shown, and Excel is still quit in Finally.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim xlApp As New Excel.Application
        Dim xlWorkBook As Excel.Workbook = xlApp.Workbooks.Add
        Dim xlWorkSheet As Excel.Worksheet = Nothing
        Try
            xlWorkSheet = xlWorkBook.ActiveSheet
            xlWorkSheet.Name = "ExportedFromDatGrid"
            Dim iColCount As Integer = 1
            Dim iRowCount As Integer = 1
            ' Set to 1 when row 0 has at least one orange cell, which limits the export to orange
            ' columns.
            Dim withoutcash As Integer = 0
            For c As Integer = 0 To DataGridView1testbooking.Columns.Count - 1
                ' Only row 0 is checked, so colours on later rows do not change which columns are
                ' exported.
                If DataGridView1testbooking.Rows(0).Cells(c).Style.BackColor = Color.Orange Then withoutcash = 1
            Next

            ' Header pass. iRowCount stays 1 for this whole loop, so each selected column's header
            ' text goes into row 1, left to right.
            For i As Integer = 0 To DataGridView1testbooking.Columns.Count - 1
                If DataGridView1testbooking.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    If iRowCount = 1 Then

                        xlWorkSheet.Cells(iRowCount, iColCount) = DataGridView1testbooking.Columns(i).HeaderText
                    End If
                    iColCount += 1
                End If
                If withoutcash = 0 Then
                    If iRowCount = 1 Then
                        xlWorkSheet.Cells(iRowCount, iColCount) = DataGridView1testbooking.Columns(i).HeaderText
                    End If

                    iColCount += 1
                End If
            Next

            ' Data starts on worksheet row 2, column 1.
            iColCount = 1
            iRowCount += 1

            For i As Integer = 0 To DataGridView1testbooking.Rows.Count - 1

                For j As Integer = 0 To DataGridView1testbooking.Columns.Count - 1
                    ' Applies the same selection rule as the header pass, so each value sits under
                    ' its header.
                    If DataGridView1testbooking.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        ' A late-bound comparison with Nothing treats a Nothing cell, and also a
                        ' zero or empty-string value, as equal to Nothing, so all of these are
                        ' written as "0.00".
                        If DataGridView1testbooking.Rows(i).Cells(j).Value <> Nothing Then
                            xlWorkSheet.Cells(iRowCount, iColCount) = DataGridView1testbooking.Rows(i).Cells(j).Value.ToString
                            iColCount += 1
                        Else
                            xlWorkSheet.Cells(iRowCount, iColCount) = "0.00"
                            iColCount += 1
                        End If
                    End If
                    If withoutcash = 0 Then
                        If DataGridView1testbooking.Rows(i).Cells(j).Value <> Nothing Then
                            xlWorkSheet.Cells(iRowCount, iColCount) = DataGridView1testbooking.Rows(i).Cells(j).Value.ToString
                            iColCount += 1
                        Else
                            xlWorkSheet.Cells(iRowCount, iColCount) = "0.00"
                            iColCount += 1
                        End If
                    End If
                Next
                iColCount = 1
                iRowCount += 1
            Next
            ' The path is fixed, so every export targets the same file name on the desktop.
            xlWorkBook.SaveAs(System.Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop) & "\patient_ledzar.xlsx")
            MessageBox.Show("Export Successfull")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs on success or failure, so the Excel instance started above is always told to
            ' quit.
            xlApp.Quit()
            xlWorkBook = Nothing
            xlApp = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Lists every money receipt in the date range, whatever the payment kind, using the same grid
    ''' layout and totals as the receipt part of Button9_Click. There is no row highlighting, and
    ''' the method has no Handles clause.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GroupBox1.Show()
        DataGridView1testbooking.Show()
        Try
            txtnetamt.Text = 0
            txtpaiamt.Text = 0
            txtduesamt.Text = 0
            txtcashpay.Text = 0
            txtotherpay.Text = 0

            DataGridView1testbooking.Rows.Clear()
            ' No payment filter is applied here, and the dates are given as #MM-dd-yyyy# literals
            ' like the booking queries.
            connection.cmd = New OleDbCommand("select recno,regno,recdate,pateintname,0,0,0,0,recamt,0,cashpay,otherpay,bankname,typeof from moneyreceiptamt where recdate between #" + DateTimePicker1from.Value.ToString("MM-dd-yyyy") + "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by recdate asc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read

                DataGridView1testbooking.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12), connection.reader(13))


            Loop
            connection.reader.Close()

            ' Net and due stay at 0 because receipt rows carry 0 in columns 7 and 9. Only the
            ' paid, cash and other-pay totals grow.
            For TTTTTTTT = 0 To DataGridView1testbooking.Rows.Count - 1
                txtnetamt.Text = Val(txtnetamt.Text) + (Val(DataGridView1testbooking.Rows(TTTTTTTT).Cells(7).Value))
                txtpaiamt.Text = Val(txtpaiamt.Text) + (Val(DataGridView1testbooking.Rows(TTTTTTTT).Cells(8).Value))
                txtduesamt.Text = Val(txtduesamt.Text) + (Val(DataGridView1testbooking.Rows(TTTTTTTT).Cells(9).Value))
                txtcashpay.Text = Val(txtcashpay.Text) + (Val(DataGridView1testbooking.Rows(TTTTTTTT).Cells(10).Value))
                txtotherpay.Text = Val(txtotherpay.Text) + (Val(DataGridView1testbooking.Rows(TTTTTTTT).Cells(11).Value))

                txttotalapy.Text = Val(txtpaiamt.Text)

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
