' Builds a collection report for the date range from datetimepicker1estbooking to DateTimePicker1
' out of an OleDb database. dailyreportall reads each receipt source in turn: money receipts,
' registrations, IPD service, discharge bills, OPD bills, sample entries and vouchers. It appends
' one row per record to DataGridView1all, tagged in column 2 with its source, and keeps a running
' total per source. It then fills in missing names through lookups, turns the date column into
' real dates, sorts, appends total rows, and fills DataGridView1sample with per-test-group sums
' and counts. Every query shares the class-level cmd, reader and cnt, so each reader is closed
' before the next command runs.
Imports System.Data.OleDb
Partial Public Class userpaymentreport2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Expects cnt to be an open connection, because ExecuteReader is called on it directly.
    ''' </summary>
    Sub dailyreportall()
        Try
            Dim textdate$
            ' The @ suffix makes each running total a Decimal; Val returns a Double, which is
            ' converted back to Decimal on every addition.
            Dim opdamt@ = 0
            Dim recamt@ = 0
            Dim sampleamt@ = 0
            Dim dischargeamt@ = 0
            Dim ipdamt@ = 0
            Dim opdbillamt@ = 0
            Dim lstbillamt@ = 0
            Dim vocamt@ = 0
            Dim vocamt1@ = 0
            ' Zeroing the boxes first means that if a query fails partway, boxes not yet written
            ' show 0 rather than the previous run's figures.
            txtopdamt.Text = 0
            txtreceiptamt.Text = 0
            txtsamplerecamt.Text = 0
            txtdischargeamt.Text = 0
            txtvoucheramt.Text = 0
            txtopdbillamt.Text = 0
            txtipdamt.Text = 0
            txttotalamt.Text = 0
            txtcashrec.Text = 0
            txtotherrec.Text = 0
            Dim cash@ = 0
            Dim other@ = 0
            txtcashrec.Text = 0
            txtotherrec.Text = 0
            ' Nothing below adds to cashsampleamt, so it contributes 0 wherever it appears in the
            ' total rows.
            Dim cashsampleamt@ = 0

            DataGridView1all.Rows.Clear()
            DataGridView1sample.Rows.Clear()
            ' Access date literals between # signs are read month-first, so the MM-dd-yyyy format
            ' gives the same result whatever the PC's culture; BETWEEN includes both end dates,
            ' and every later range query follows this pattern.
            cmd = New OleDbCommand("select * from moneyreceiptamt where recdate between #" + Me.datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") + "# and #" + Me.DateTimePicker1.Value.ToString("MM-dd-yyyy") + "#", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' All source queries share one column layout: 0 date, 1 number, 2 source tag, 3
                ' name, 4 amount received, 5 amount paid out, 10 lookup key, 11 consultant, 12
                ' user, 13 entry time. Appending " " stores the date as text, which is parsed back
                ' to a Date before sorting.
                DataGridView1all.Rows.Add(reader(1) & " ", reader(0), reader(9), reader(3), reader(7), 0, reader(8), reader(12), reader(11), 0, reader(10), 0, reader(15), reader(16), "", "", reader(17), reader(18))
                ' opdamt totals field 7, the same value shown in the grid's received column.
                opdamt = CDec(opdamt) + Val(reader(7))
            Loop
            reader.Close()
            cmd = New OleDbCommand("select regdate,regid,namepatient,paidfee,remarks,regid,consltant,username,entrytime,patientno,refby,cashreceive,otherreceive from registration where regdate between #" + Me.datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") + "# and #" + Me.DateTimePicker1.Value.ToString("MM-dd-yyyy") + "#", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1all.Rows.Add(reader(0), reader(1), "REG_RECEIPT", reader(2), reader(3), 0, reader(4), 0, 0, 0, reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                ' recamt totals the registration fees (paidfee).
                recamt = CDec(recamt) + Val(reader(3))
            Loop
            reader.Close()
            cmd = New OleDbCommand("select servicedate,regnoipd,patientname,receiveamt,doctocrname,username,entrytime from ipdservice where servicedate between #" + Me.datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") + "# and #" + Me.DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and receiveamt>0", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1all.Rows.Add(reader(0) & " ", "Reg No.-" & reader(1), "IPD_RECEIPT", reader(2), reader(3), 0, 0, 0, 0, 0, reader(1), reader(4), reader(5), reader(6))
                ipdamt = CDec(ipdamt) + Val(reader(3))
            Loop
            reader.Close()
            ' Bills with sponsor AYUSHMAN or INSURANCE are left out, and the amount is card plus
            ' cash; DISTINCT makes identical bill rows count once. The literal 0 fills the
            ' consultant column until the loop below replaces it.
            cmd = New OleDbCommand("select  distinct dischargedate,regnoipd,patientname,cardamt+cashamt,0,username,entrytime from dischargebill where sponsarname<>'AYUSHMAN' and sponsarname<>'INSURANCE' and dischargedate between #" + Me.datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") + "# and #" + Me.DateTimePicker1.Value.ToString("MM-dd-yyyy") + "#", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1all.Rows.Add(reader(0) & " ", "Reg No.-" & reader(1), "DISCHARGE_RECEIPT", reader(2), reader(3), 0, 0, 0, 0, 0, reader(1), reader(4), reader(5), reader(6))
                dischargeamt = CDec(dischargeamt) + Val(reader(3))
            Loop
            reader.Close()
            ' For discharge rows, cell 10 holds regnoipd; consultant, user and entry time are
            ' reloaded from dischargebill, and if several bills match, the last one read wins.
            For i As Integer = 0 To DataGridView1all.Rows.Count - 1
                If DataGridView1all.Rows(i).Cells(2).Value = "DISCHARGE_RECEIPT" Then
                    cmd = New OleDbCommand("select doctocrname,username,entrytime from dischargebill where regnoipd=?", cnt)
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1all.Rows(i).Cells(10).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        DataGridView1all.Rows(i).Cells(11).Value = reader(0)
                        DataGridView1all.Rows(i).Cells(12).Value = reader(1)
                        DataGridView1all.Rows(i).Cells(13).Value = reader(2)
                    Loop
                    reader.Close()
                End If
            Next
            cmd = New OleDbCommand("select opddate,entryno,totalpay from opdbillshort where opddate between #" + Me.datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") + "# and #" + Me.DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and totalpay>0", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1all.Rows.Add(reader(0) & " ", reader(1), "OPD_RECEIPT", "", reader(2), 0, 0, 0, 0, 0, reader(1), 0)
                opdbillamt = CDec(opdbillamt) + Val(reader(2))
            Loop
            reader.Close()
            ' This second pass over opdbillshort is dated by lastdate instead of opddate, so a
            ' bill with both payments in range yields two rows, OPD_RECEIPT and OPD_RECEIPT_LST.
            cmd = New OleDbCommand("select lastdate,entryno,lastpayment from opdbillshort where lastdate between #" + Me.datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") + "# and #" + Me.DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and lastpayment>0", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1all.Rows.Add(reader(0) & " ", reader(1), "OPD_RECEIPT_LST", "", reader(2), 0, 0, 0, 0, 0, reader(1), 0)
                lstbillamt = CDec(lstbillamt) + Val(reader(2))
            Loop
            reader.Close()
            ' Treats cell 10 of every row added so far as a registration id (Val gives 0 for text
            ' such as non-numeric keys); where a registration matches, its name and consultant
            ' overwrite columns 3 and 11, and unmatched rows keep theirs. Sample and voucher rows
            ' are added after this loop, so it does not touch them.
            For j As Integer = 0 To DataGridView1all.Rows.Count - 1
                cmd = New OleDbCommand("select namepatient,consltant from registration where regid=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(DataGridView1all.Rows(j).Cells(10).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView1all.Rows(j).Cells(3).Value = reader(0)
                    DataGridView1all.Rows(j).Cells(11).Value = reader(1)
                Loop
                reader.Close()
            Next
            ' Besides the rows, sample entries feed txtcashrec and txtotherrec directly with their
            ' cash and other payments; nothing later resets those two boxes.
            cmd = New OleDbCommand("select receivedate,idno,paitentname,paidamt,patientregno,drconsltant,username,entrytime,tokenon,selectdoctor,cashpay,otherpay from sampleentry where receivedate between #" + Me.datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") + "# and #" + Me.DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and paidamt>0", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1all.Rows.Add(reader(0) & " ", reader(1), "SAMPLE_RECEIPT", reader(2), reader(3), 0, 0, 0, 0, 0, reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
                sampleamt = CDec(sampleamt) + Val(reader(3))
                txtsamplerecamt.Text = sampleamt
                txtcashrec.Text = Val(txtcashrec.Text) + reader(10)
                txtotherrec.Text = Val(txtotherrec.Text) + reader(11)
            Loop
            reader.Close()
            cmd = New OleDbCommand("select entrydate,entryno,accountname,expamount,remarks,chddno,username,entrytype from voucherhospital where entrydate between #" + Me.datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") + "# and #" + Me.DateTimePicker1.Value.ToString("MM-dd-yyyy") + "#", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Voucher rows use entrytype as their tag and put the amount in column 5 with
                ' column 4 at zero, so they count as money paid out.
                DataGridView1all.Rows.Add(reader(0) & " ", reader(1), reader(7), reader(2), 0, reader(3), reader(4), reader(5), 0, 0, 0, 0, reader(6))
                ' vocamt feeds the total row and vocamt1 feeds the text box and grand total; both
                ' receive the same additions.
                vocamt = vocamt + reader(3)
                vocamt1 = vocamt1 + reader(3)
            Loop
            reader.Close()

            DataGridView1all.Columns(0).DefaultCellStyle.Format = "dd/MM/yyyy"
            ' Date.Parse reads each text date with the current culture and stores a Date, so the
            ' sort is chronological and display follows the dd/MM/yyyy format; a cell that does
            ' not parse throws and ends the report through the Catch.
            For i As Integer = 0 To DataGridView1all.Rows.Count - 1
                textdate = DataGridView1all.Rows(i).Cells(0).Value
                Dim datefrm As Date = Date.Parse(textdate)
                DataGridView1all.Rows(i).Cells(0).Value = datefrm
            Next
            DataGridView1all.Sort(Me.DataGridViewTextBoxColumn9, System.ComponentModel.ListSortDirection.Ascending)
            ' The total row sums only registration and money-receipt amounts: with recamt 1200 and
            ' opdamt 800, column 4 shows 2000, and column 5 shows the voucher total.
            DataGridView1all.Rows.Add("", "", "", "Total Amount :", CDec(CDec(cashsampleamt) + CDec(recamt) + CDec(opdamt)), vocamt)


            'datesample


            DataGridView1sample.Rows.Clear()
            ' One row per test group that has sample details in the range; the 0 fills the amount
            ' column until the loop below sets it.
            cmd = New OleDbCommand("select distinct acc.testgroup from sampledetails se,testname acc where se.testname=acc.testname and se.entrydate between #" + Me.datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") + "# and #" + Me.DateTimePicker1.Value.ToString("MM-dd-yyyy") + "#", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1sample.Rows.Add(reader(0), 0)
            Loop
            reader.Close()
            For i As Integer = 0 To DataGridView1sample.Rows.Count - 1
                ' Cell 1 is the group's total receivetestamt; SUM over no rows returns NULL, which
                ' is stored as 0.
                cmd = New OleDbCommand("select sum(se.receivetestamt) from sampledetails se,testname acc where se.testname=acc.testname and acc.testgroup=? and se.entrydate between #" + Me.datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") + "# and #" + Me.DateTimePicker1.Value.ToString("MM-dd-yyyy") + "#", cnt)
                ' Appending "" passes an empty string rather than Nothing when the group cell is
                ' empty.
                cmd.Parameters.AddWithValue("?", DataGridView1sample.Rows(i).Cells(0).Value & "")
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader(0)) Then
                        DataGridView1sample.Rows(i).Cells(1).Value = 0
                    Else
                        DataGridView1sample.Rows(i).Cells(1).Value = reader(0)
                    End If
                Loop
                reader.Close()
                ' Cell 2 sums entries with a nonzero regno and cell 3 those with regno 0, so cells
                ' 2 and 3 add up to cell 1 when regno is never NULL.
                cmd = New OleDbCommand("select sum(se.receivetestamt) from sampledetails se,testname acc where se.testname=acc.testname and acc.testgroup=? and se.entrydate between #" + Me.datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") + "# and #" + Me.DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and se.regno<>" & 0 & "", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1sample.Rows(i).Cells(0).Value & "")
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader(0)) Then
                        DataGridView1sample.Rows(i).Cells(2).Value = 0
                    Else
                        DataGridView1sample.Rows(i).Cells(2).Value = reader(0)
                    End If
                Loop
                reader.Close()
                cmd = New OleDbCommand("select sum(se.receivetestamt) from sampledetails se,testname acc where se.testname=acc.testname and acc.testgroup=? and se.entrydate between #" + Me.datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") + "# and #" + Me.DateTimePicker1.Value.ToString("MM-dd-yyyy") + "# and se.regno=" & 0 & "", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1sample.Rows(i).Cells(0).Value & "")
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader(0)) Then
                        DataGridView1sample.Rows(i).Cells(3).Value = 0
                    Else
                        DataGridView1sample.Rows(i).Cells(3).Value = reader(0)
                    End If
                Loop
                reader.Close()
                ' Cell 4 counts the test lines in the group within the range.
                cmd = New OleDbCommand("select count(acc.testgroup) from sampledetails se,testname acc where se.testname=acc.testname and acc.testgroup=? and se.entrydate between #" + Me.datetimepicker1estbooking.Value.ToString("MM-dd-yyyy") + "# and #" + Me.DateTimePicker1.Value.ToString("MM-dd-yyyy") + "#", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1sample.Rows(i).Cells(0).Value & "")
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader(0)) Then
                        DataGridView1sample.Rows(i).Cells(4).Value = 0
                    Else
                        DataGridView1sample.Rows(i).Cells(4).Value = reader(0)
                    End If
                Loop
                reader.Close()
            Next
            DataGridView1all.Columns(0).DefaultCellStyle.Format = "dd/MM/yyyy"
            ' The last row is the total row added above, which has no date to read.
            For i As Integer = 0 To DataGridView1all.Rows.Count - 2
                textdate = DataGridView1all.Rows(i).Cells(0).Value
                Dim datefrmm As Date = Date.Parse(textdate)
                DataGridView1all.Rows(i).Cells(0).Value = datefrmm
            Next
            DataGridView1all.Sort(Me.DataGridViewTextBoxColumn9, System.ComponentModel.ListSortDirection.Ascending)
            ' A second total row is appended after this sort, carrying cashsampleamt in the
            ' received column and the voucher total beside it.
            DataGridView1all.Rows.Add(" ", "", "", "Total Amount :", cashsampleamt, vocamt)

            ' txtopdamt receives the registration total while txtreceiptamt receives the
            ' money-receipt total.
            txtopdamt.Text = recamt
            txtreceiptamt.Text = opdamt
            txtsamplerecamt.Text = sampleamt
            txtdischargeamt.Text = dischargeamt
            txtvoucheramt.Text = vocamt1
            txtopdbillamt.Text = opdbillamt
            txtipdamt.Text = ipdamt
            txtvoucheramt.Text = vocamt1
            ' Grand total is the seven receipt totals minus vouchers: 1000 + 500 + 300 + 2000 +
            ' 200 + 0 + 100 = 4100, less vouchers of 600, gives 3500.
            txttotalamt.Text = Val(CDec(recamt) + CDec(opdamt) + CDec(sampleamt) + CDec(dischargeamt) + CDec(opdbillamt) + CDec(ipdamt) + CDec(lstbillamt)) - vocamt1

            datagrideview1.Select()
            For i As Integer = 0 To DataGridView1all.Rows.Count - 1
                ' For each sample receipt, cell 1 holds the idno; its paid amount in cell 4 is
                ' compared with the sum of its test amounts, so a 500 receipt whose details total
                ' 450 turns its tag cell red, and a match turns it white.
                If DataGridView1all.Rows(i).Cells(2).Value = "SAMPLE_RECEIPT" Then
                    cmd = New OleDbCommand("select sum(receivetestamt) from sampledetails where idno=?", cnt)
                    cmd.Parameters.AddWithValue("?", Val(DataGridView1all.Rows(i).Cells(1).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If Not Val(DataGridView1all.Rows(i).Cells(4).Value) = Val(reader(0)) Then
                            DataGridView1all.Rows(i).Cells(2).Style.BackColor = Color.Red
                        Else
                            DataGridView1all.Rows(i).Cells(2).Style.BackColor = Color.White
                        End If
                    Loop
                    reader.Close()
                End If
            Next
        Catch ex As Exception
            ' Any failure shows its message and skips the remaining steps; the grids keep whatever
            ' rows were already added.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
