' Builds a daily collection report for one user over a date range picked on the form, run from
' Button6_Click. The handler fills the main grid with rows from money receipts, registrations, IPD
' services, discharge bills, OPD bills, sample entries and vouchers, each tagged with a type label
' in column 2. Follow-up queries keyed on column 10 overwrite patient, doctor and address cells.
' It then fills a per-test-group sample summary grid and sets cash, online and grand-total text
' boxes. All queries share the form's cmd, reader and open connection cnt, and each reader is
' closed before the next command runs.
Imports System.Drawing.Text
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.IO.File
Partial Public Class dailycollection
    Inherits System.Windows.Forms.Form

''' <summary>
''' Every query takes the user from cmbusername as a positional ? parameter. The start and end
''' pickers are written into the SQL as #MM-dd-yyyy# date literals, and between makes both ends
''' inclusive.
''' </summary>
Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
Try
            DataGridView1samplegroupreport.Rows.Clear()
            ' Running totals per source. They are written to the summary boxes only after all the
            ' grids are filled.
            Dim opdrst As Decimal = 0
            Dim regrst As Decimal = 0
            Dim ipdrst As Decimal = 0
            Dim dischargerst As Decimal = 0
            Dim voucherrst As Decimal = 0
            Dim opdbillrst As Decimal = 0
            Dim samplerst As Decimal = 0
            Dim i As Integer = 0
            Dim j As Integer = 0
            ' Reset the summary boxes so a second click does not carry over figures. The discharge
            ' and OPD-bill cash and online boxes are accumulated with + below, so they must start
            ' at 0.
            txtsamplecash.Text = 0
            txtsampleamttotal.Text = 0
            txtopdamt.Text = 0
            txtreceiptamt.Text = 0
            txtsampleamttotal.Text = 0
            txtdischargeamt.Text = 0
            txtvoucheramt.Text = 0
            txtopdbillamt.Text = 0
            txtipdamt.Text = 0
            txttotalamt.Text = 0
            txtopdbillcash.Text = 0
            txtopdbillonline.Text = 0
            Dim expens As Decimal = 0
            Dim voutotal As Decimal = 0
            ' Clear the grids before they are refilled, because rows are only ever appended below.
            datagrideview1.Rows.Clear()
            DataGridView1samplegroupreport.Rows.Clear()
            DataGridView1testname.Rows.Clear()
            ' select * puts values in the grid by ordinal, so this code depends on the column
            ' order of moneyreceiptamt. Item 7 is the received amount placed in column 4 and
            ' summed into opdrst.
            cmd = New OleDbCommand("select * from moneyreceiptamt where username=? and recdate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@username", cmbusername.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' Concatenating " " turns the first value into text before it goes into column 0.
                datagrideview1.Rows.Add(reader.Item(1) & " ", reader.Item(0), reader.Item(9), reader.Item(3), reader.Item(7), 0, reader.Item(8), reader.Item(12), reader.Item(11), 0, reader.Item(10), 0, reader.Item(15), reader.Item(16))
                opdrst = opdrst + Val(reader.Item(7))
            End While
            reader.Close()
            ' regid goes into both column 1 and column 10, so the registration lookups further
            ' down find this row again.
            cmd = New OleDbCommand("select regdate,regid,namepatient,paidfee,regid,consltant,username,entrytime,patientno,refby from registration where username=? and regdate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@username", cmbusername.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                datagrideview1.Rows.Add(reader.Item(0), reader.Item(1), "REG_RECEIPT", reader.Item(2), reader.Item(3), 0, "", 0, 0, 0, reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9))
                regrst = regrst + Val(reader.Item(3))
            End While
            reader.Close()
            ' receiveamt>0 leaves out IPD service lines where nothing was collected.
            cmd = New OleDbCommand("select servicedate,ipdno,patientname,receiveamt,doctocrname,username,entrytime from ipdservice where username=? and servicedate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and receiveamt>0", cnt)
            cmd.Parameters.AddWithValue("@username", cmbusername.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                datagrideview1.Rows.Add(reader.Item(0) & " ", reader.Item(1), "IPD_RECEIPT", reader.Item(2), reader.Item(3), 0, 0, 0, 0, 0, reader.Item(1), reader.Item(4), reader.Item(5), reader.Item(6))
                ipdrst = ipdrst + Val(reader.Item(3))
            End While
            reader.Close()
            ' These three boxes build up across the discharge rows read below.
            txtdischargecash.Text = 0
            txtdischargeonline.Text = 0
            txtdischargeamtdiff.Text = 0
            ' Bills whose sponsor is AYUSHMAN or INSURANCE are left out. The amount column is
            ' cardamt+cashamt, and items 7 and 8 return the cash and card parts separately for the
            ' split boxes.
            cmd = New OleDbCommand("select  distinct dischargedate,regnoipd,patientname,cardamt+cashamt,0,0,0,cashamt,cardamt from dischargebill where sponsarname<>'AYUSHMAN' and sponsarname<>'INSURANCE' and username=? and dischargedate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@username", cmbusername.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' The IPD registration number goes into column 10 as the key for the
                ' discharge-bill lookup that follows.
                datagrideview1.Rows.Add(reader.Item(0) & " ", "Reg No.-" & reader.Item(1), "DISCHARGE_RECEIPT", reader.Item(2), reader.Item(3), 0, 0, 0, 0, 0, reader.Item(1), reader.Item(4), reader.Item(5), reader.Item(6))
                dischargerst = dischargerst + Val(reader.Item(3))
                ' The String + Double expression is evaluated as a number. For example, cash of
                ' 500 and then 300 leaves 800 in the box.
                txtdischargecash.Text = txtdischargecash.Text + Val(reader.Item(7))
                txtdischargeonline.Text = txtdischargeonline.Text + Val(reader.Item(8))
                txtdischargeamtdiff.Text = Val(txtdischargeamt.Text) - Val(Val(txtdischargeonline.Text) + Val(txtdischargecash.Text))
            End While
            reader.Close()
            ' Second pass over the discharge rows. Doctor, user and entry time are fetched by
            ' regnoipd, and if several bill rows match, the last one read wins.
            For i = 0 To datagrideview1.Rows.Count - 1
                If datagrideview1.Rows.Item(i).Cells(2).Value = "DISCHARGE_RECEIPT" Then
                    cmd = New OleDbCommand("select doctocrname,username,entrytime from dischargebill where regnoipd=?", cnt)
                    cmd.Parameters.AddWithValue("@regnoipd", datagrideview1.Rows.Item(i).Cells(10).Value)
                    reader = cmd.ExecuteReader
                    While reader.Read = True
                        datagrideview1.Rows.Item(i).Cells(11).Value = reader.Item(0)
                        datagrideview1.Rows.Item(i).Cells(12).Value = reader.Item(1)
                        datagrideview1.Rows.Item(i).Cells(13).Value = reader.Item(2)
                    End While
                    reader.Close()
                End If
            Next
            ' Only OPD bills with totalpay>0 become rows. Column 10 holds the bill's regno for the
            ' registration lookup.
            cmd = New OleDbCommand("select opddate,entryno,patientname,totalpay,patientremarks,regno,username,entrytime from opdbillshort where username=? and opddate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and totalpay>0", cnt)
            cmd.Parameters.AddWithValue("@username", cmbusername.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                datagrideview1.Rows.Add(reader.Item(0) & " ", "E.No." & reader.Item(1), "OPD_RECEIPT", reader.Item(2), reader.Item(3), 0, reader.Item(4), 0, 0, 0, reader.Item(5), 0, reader.Item(6), reader.Item(7))
                opdbillrst = opdbillrst + Val(reader.Item(3))
            End While
            reader.Close()
            ' The cash and online sums cover every OPD bill of the user in the range, without the
            ' totalpay>0 filter used above. A NULL sum means no bills, so both boxes are set to 0.
            cmd = New OleDbCommand("select sum(cashrec),sum(onlinerec) from opdbillshort where username=? and opddate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@username", cmbusername.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader.Item(0)) Then
                    txtopdbillcash.Text = 0
                    txtopdbillonline.Text = 0
                Else
                    txtopdbillcash.Text = Val(txtopdbillcash.Text) + Val(reader.Item(0))
                    txtopdbillonline.Text = Val(txtopdbillonline.Text) + Val(reader.Item(1))
                End If
            End While
            reader.Close()
            ' For each row added so far, a registration whose regid equals column 10 replaces the
            ' patient name, doctor and address (column 18). Rows with no match keep their own
            ' values. This needs a grid of at least 19 columns.
            For j = 0 To datagrideview1.Rows.Count - 1
                cmd = New OleDbCommand("select namepatient,consltant,address1,address2 from registration where regid=?", cnt)
                cmd.Parameters.AddWithValue("@regid", datagrideview1.Rows.Item(j).Cells(10).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    datagrideview1.Rows.Item(j).Cells(3).Value = reader.Item(0)
                    datagrideview1.Rows.Item(j).Cells(11).Value = reader.Item(1)
                    datagrideview1.Rows.Item(j).Cells(18).Value = reader.Item(2) & ", " & reader.Item(3)
                End While
                reader.Close()
            Next
            ' Sample rows put paidamt in column 4. They are not added to a running total here,
            ' because the sample total comes from sampledetails further down.
            cmd = New OleDbCommand("select receivedate,idno,paitentname,paidamt,patientregno,selectdoctor,username,entrytime,tokenon,selectdoctor from sampleentry where username=? and receivedate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@username", cmbusername.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                datagrideview1.Rows.Add(reader.Item(0) & " ", reader.Item(1), "SAMPLE_RECEIPT", reader.Item(2), reader.Item(3), 0, 0, 0, 0, 0, reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9))
            End While
            reader.Close()
            txtduesamt.Text = 0
            txtdisamt.Text = 0
            ' Only entries with paidamt>0 count towards dues, discount and the online sum. Item 3,
            ' the otherpay sum, goes both to txtonlinerecsample and to sampleotherrec.
            cmd = New OleDbCommand("select sum(dueamt),sum(disamt),sum(cashpay),sum(otherpay) from sampleentry where username=? and receivedate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and paidamt>0", cnt)
            cmd.Parameters.AddWithValue("@username", cmbusername.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' SUM over no rows gives NULL, which is what this branch catches.
                If IsDBNull(reader.Item(0)) Then
                    txtduesamt.Text = 0
                    txtdisamt.Text = 0
                    sampleotherrec = 0
                Else
                    txtduesamt.Text = reader.Item(0)
                    txtdisamt.Text = reader.Item(1)
                    txtonlinerecsample.Text = reader.Item(3)
                    sampleotherrec = reader.Item(3)
                End If
            End While
            reader.Close()
            ' Voucher amounts go into column 5 and column 4 gets 0, so vouchers add nothing to the
            ' column-4 total below.
            cmd = New OleDbCommand("select entrydate,entryno,accountname,expamount,remarks,chddno,username from voucherhospital where username=? and entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@username", cmbusername.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                datagrideview1.Rows.Add(reader.Item(0) & " ", reader.Item(1), "Voucher-", reader.Item(2), 0, reader.Item(3), reader.Item(4), reader.Item(5), 0, 0, 0, 0, reader.Item(6))
                voutotal += reader.Item(3)
                voucherrst += reader.Item(3)
            End While
            reader.Close()
            ' Sums column 4 of every row into expens, then fetches the consultant again by column
            ' 10. The total row is added after this loop, so it is not counted in its own sum.
            For j = 0 To datagrideview1.Rows.Count - 1
                expens = expens + Val(datagrideview1.Rows.Item(j).Cells(4).Value)
                cmd = New OleDbCommand("select consltant from registration where regid=?", cnt)
                cmd.Parameters.AddWithValue("@regid", datagrideview1.Rows.Item(j).Cells(10).Value)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    datagrideview1.Rows.Item(j).Cells(11).Value = reader.Item(0)
                End While
                reader.Close()
            Next
            ' Total line: column 4 holds the receipts sum and column 5 the voucher sum. For
            ' example, receipts of 500 and 300 with one voucher of 100 give 800 and 100.
            datagrideview1.Rows.Add(".", ".", ".", "Total Amount :", expens, voutotal)
            DataGridView1samplegroupreport.Rows.Clear()
            ' This all-zero first row comes before the test groups. It is also walked by the loop
            ' below, which passes its cell 0 as the text "0" for the testgroup parameter.
            DataGridView1samplegroupreport.Rows.Add(0, 0, 0, 0, 0)
            ' The distinct test groups that occur in the user's sample details in the range, one
            ' summary row each.
            cmd = New OleDbCommand("select distinct acc.testgroup from sampledetails se,testname acc,sampleentry s where s.idno=se.idno and se.testname=acc.testname and s.username=? and se.entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@username", cmbusername.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1samplegroupreport.Rows.Add(reader.Item(0), 0)
            End While
            reader.Close()
            samplerst = 0
            ' The sample total is the sum of receivetestamt over the user's sample details in the
            ' range. If there are none, txtsamplecash keeps the 0 set at the start.
            cmd = New OleDbCommand("select sum(se.receivetestamt) from sampledetails se where se.username=? and se.entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@username", cmbusername.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader.Item(0)) Then
                    samplerst = 0
                Else
                    samplerst = samplerst + Val(reader.Item(0))
                    txtsamplecash.Text = samplerst
                End If
            End While
            reader.Close()
            ' For each group row, cells are filled as follows: 1 and 6 hold the total received, 2
            ' and 3 the received amount for regno<>0 and regno=0, 5 and 4 the matching line
            ' counts, 7 the otherpay sum, and 8 the sampleentry netamt sum for regno=0.
            For i = 0 To DataGridView1samplegroupreport.Rows.Count - 1
                cmd = New OleDbCommand("select sum(se.receivetestamt) from sampledetails se,testname acc where se.testname=acc.testname and se.username=? and acc.testgroup=? and se.entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("@username", cmbusername.Text)
                ' Appending "" turns a null or numeric cell into a string before it is bound. The
                ' parameters go in the same order as the ? marks, because OleDb matches them by
                ' position and not by name.
                cmd.Parameters.AddWithValue("@testgroup", DataGridView1samplegroupreport.Rows.Item(i).Cells(0).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1samplegroupreport.Rows.Item(i).Cells(1).Value = 0
                    Else
                        DataGridView1samplegroupreport.Rows.Item(i).Cells(1).Value = reader.Item(0)
                    End If
                End While
                reader.Close()
                ' The literal 0 is concatenated into the SQL, so the condition reads se.regno<>0.
                ' Together with the next query it splits each group's amount between details with
                ' a regno and details without one.
                cmd = New OleDbCommand("select sum(se.receivetestamt) from sampledetails se,testname acc where se.testname=acc.testname and se.username=? and acc.testgroup=? and se.entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and se.regno<>" & 0 & "", cnt)
                cmd.Parameters.AddWithValue("@username", cmbusername.Text)
                cmd.Parameters.AddWithValue("@testgroup", DataGridView1samplegroupreport.Rows.Item(i).Cells(0).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1samplegroupreport.Rows.Item(i).Cells(2).Value = 0
                    Else
                        DataGridView1samplegroupreport.Rows.Item(i).Cells(2).Value = reader.Item(0)
                    End If
                End While
                reader.Close()
                cmd = New OleDbCommand("select sum(se.receivetestamt) from sampledetails se,testname acc where se.testname=acc.testname and se.username=? and acc.testgroup=? and se.entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and se.regno=" & 0 & "", cnt)
                cmd.Parameters.AddWithValue("@username", cmbusername.Text)
                cmd.Parameters.AddWithValue("@testgroup", DataGridView1samplegroupreport.Rows.Item(i).Cells(0).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1samplegroupreport.Rows.Item(i).Cells(3).Value = 0
                    Else
                        DataGridView1samplegroupreport.Rows.Item(i).Cells(3).Value = reader.Item(0)
                    End If
                End While
                reader.Close()
                ' COUNT counts joined detail lines for the group, not distinct samples.
                cmd = New OleDbCommand("select count(acc.testgroup) from sampledetails se,testname acc where se.testname=acc.testname and se.username=? and acc.testgroup=? and se.entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and se.regno=" & 0 & "", cnt)
                cmd.Parameters.AddWithValue("@username", cmbusername.Text)
                cmd.Parameters.AddWithValue("@testgroup", DataGridView1samplegroupreport.Rows.Item(i).Cells(0).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1samplegroupreport.Rows.Item(i).Cells(4).Value = 0
                    Else
                        DataGridView1samplegroupreport.Rows.Item(i).Cells(4).Value = reader.Item(0)
                    End If
                End While
                reader.Close()
                cmd = New OleDbCommand("select count(acc.testgroup) from sampledetails se,testname acc where se.testname=acc.testname and se.username=? and acc.testgroup=? and se.entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and se.regno<>" & 0 & "", cnt)
                cmd.Parameters.AddWithValue("@username", cmbusername.Text)
                cmd.Parameters.AddWithValue("@testgroup", DataGridView1samplegroupreport.Rows.Item(i).Cells(0).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1samplegroupreport.Rows.Item(i).Cells(5).Value = 0
                    Else
                        DataGridView1samplegroupreport.Rows.Item(i).Cells(5).Value = reader.Item(0)
                    End If
                End While
                reader.Close()
                cmd = New OleDbCommand("select sum(se.receivetestamt) from sampledetails se,testname acc where se.testname=acc.testname and se.username=? and acc.testgroup=? and se.entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("@username", cmbusername.Text)
                cmd.Parameters.AddWithValue("@testgroup", DataGridView1samplegroupreport.Rows.Item(i).Cells(0).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1samplegroupreport.Rows.Item(i).Cells(6).Value = 0
                    Else
                        DataGridView1samplegroupreport.Rows.Item(i).Cells(6).Value = reader.Item(0)
                    End If
                End While
                reader.Close()
                cmd = New OleDbCommand("select sum(se.otherpay) from sampledetails se,testname acc where se.testname=acc.testname and se.username=? and acc.testgroup=? and se.entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("@username", cmbusername.Text)
                cmd.Parameters.AddWithValue("@testgroup", DataGridView1samplegroupreport.Rows.Item(i).Cells(0).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1samplegroupreport.Rows.Item(i).Cells(7).Value = 0
                    Else
                        DataGridView1samplegroupreport.Rows.Item(i).Cells(7).Value = reader.Item(0)
                    End If
                End While
                reader.Close()
                ' netamt comes from sampleentry joined by idno, so a sample with several detail
                ' lines in the group adds its netamt once for each line.
                cmd = New OleDbCommand("select sum(s.netamt) from sampledetails se,sampleentry s,testname acc where s.idno=se.idno and se.testname=acc.testname and se.username=? and acc.testgroup=? and se.entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and se.regno=" & 0 & "", cnt)
                cmd.Parameters.AddWithValue("@username", cmbusername.Text)
                cmd.Parameters.AddWithValue("@testgroup", DataGridView1samplegroupreport.Rows.Item(i).Cells(0).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1samplegroupreport.Rows.Item(i).Cells(8).Value = 0
                    Else
                        DataGridView1samplegroupreport.Rows.Item(i).Cells(8).Value = reader.Item(0)
                    End If
                End While
                reader.Close()
            Next
            ' The registration total goes to txtopdamt and the money-receipt total to
            ' txtreceiptamt.
            txtopdamt.Text = regrst
            txtreceiptamt.Text = opdrst
            txtsampleamttotal.Text = Val(txtsamplecash.Text) + Val(txtonlinerecsample.Text)
            txtdischargeamt.Text = dischargerst
            txtvoucheramt.Text = voucherrst
            txtopdbillamt.Text = opdbillrst
            txtipdamt.Text = ipdrst
            txtvoucheramt.Text = voucherrst
            ' Grand total is registrations, receipts, sample cash plus online, discharge, OPD
            ' bills and IPD, less vouchers. For example, 1000+500+300+2000+200+0−100 gives 3900.
            txttotalamt.Text = Val(Convert.ToDouble(regrst + opdrst) + Val(txtsampleamttotal.Text) + Convert.ToDouble(dischargerst) + Convert.ToDouble(opdbillrst) + Convert.ToDouble(ipdrst)) - Convert.ToDouble(voucherrst)
            GroupBox1.Hide()
            ' Checks each sample row: the paid amount in column 4 is compared with the sum of its
            ' detail lines for the idno in column 1, and the type cell turns red on a mismatch.
            ' For example, paid 500 against details of 450 is red, and 450 against 450 is white.
            For j = 0 To datagrideview1.Rows.Count - 1
                If datagrideview1.Rows.Item(j).Cells(2).Value = "SAMPLE_RECEIPT" Then
                    TextBox1.Text = 0
                    cmd = New OleDbCommand("select sum(receivetestamt) from sampledetails where idno=" & Val(datagrideview1.Rows.Item(j).Cells(1).Value) & "", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read = True
                        If IsDBNull(reader.Item(0)) Then
                            TextBox1.Text = 0
                        Else
                            ' TextBox1 ends up holding the idno of the last sample row that has
                            ' details.
                            TextBox1.Text = Val(datagrideview1.Rows.Item(j).Cells(1).Value)
                            If Val(datagrideview1.Rows.Item(j).Cells(4).Value) <> Val(reader.Item(0)) Then
                                datagrideview1.Rows.Item(j).Cells(2).Style.BackColor = Color.Red
                            Else
                                datagrideview1.Rows.Item(j).Cells(2).Style.BackColor = Color.White
                            End If
                        End If
                    End While
                    reader.Close()
                End If
            Next
            ' The totals below read txtregcash, txtadvreccash, txtopdregonline, txtadvreconline,
            ' txtvoucash, txtvouonline and the refund boxes. None of these is written in this
            ' handler, so the totals use whatever they hold once this call returns.
            onlinepaymentwithduesuserwise()
            txtcashtotal.Text = 0
            txtopdbillonline.Text = 0
            ' Cash total is registration, advance, sample, discharge and OPD-bill cash, less
            ' voucher and refund cash. For example, 1000+200+300+800+150−(100+50) gives 2300.
            txtcashtotal.Text = Val(txtregcash.Text) + Val(txtadvreccash.Text) + Val(txtsamplecash.Text) + Val(txtdischargecash.Text) + Val(txtopdbillcash.Text) - Val(Val(txtvoucash.Text) + Val(txtrefundcash.Text))
            ' The online total is built the same way from the online boxes. txtopdbillonline was
            ' reset to 0 just before, so the OPD-bill online sum found earlier adds nothing here.
            txtonlinetotal.Text = Val(txtopdregonline.Text) + Val(txtadvreconline.Text) + Val(txtonlinerecsample.Text) + Val(txtdischargeonline.Text) + Val(txtopdbillonline.Text) - Val(Val(txtvouonline.Text) + Val(txtrefundonline.Text))
            ' Counts the registrations the user made in the range and shows the count in
            ' txtregnoof.
            cmd = New OleDbCommand("select count(regid) from registration acc where username=? and regdate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@username", cmbusername.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader.Item(0)) Then
                    txtregnoof.Text = 0
                Else
                    txtregnoof.Text = reader.Item(0)
                End If
            End While
            reader.Close()
        Catch ex As Exception
            ' A failure in any query stops the report at that point and shows the message. Grids
            ' and boxes filled before the failure keep their partial contents.
            MsgBox(ex.Message)
        End Try
End Sub
End Class
