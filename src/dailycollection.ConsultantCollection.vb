' Builds a consultant-wise collection report for the date range set in the two pickers. The click
' handler collects registration, IPD, discharge, OPD, sample and voucher entries for the
' consultant in cmbdoctorconstlat into one grid, tagging each row with a receipt type, and then
' fills a test-group summary grid. Every query runs on the shared connection cnt through the
' shared cmd and reader fields, so each reader is closed before the next command runs. Receipt
' totals build up in local decimals as rows are added, and the total row is appended only after
' the grid is sorted by date.
Imports System.Data.OleDb

Partial Public Class dailycollection
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole report in one pass. Each consultant query takes the name from
    ''' cmbdoctorconstlat.Text. The range from datetimepicker1start to DateTimePicker1end is written
    ''' as #MM-dd-yyyy# Access date literals, so BETWEEN includes both end days.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' GroupBox1 is hidden and PictureBox2 is shown while the queries run; both are hidden
        ' again at the end of the Try block.
        GroupBox1.Hide()
        PictureBox2.Show()
        Try

            ' Running sums for the grid's total row; each one adds the amount column of one
            ' receipt type as its rows are read.
            Dim opdamt As Decimal = 0
            Dim regamt As Decimal = 0
            Dim sampleamts As Decimal = 0
            Dim discamt As Decimal = 0
            Dim voucheramt As Decimal = 0
            Dim opdbillamt As Decimal = 0
            Dim opdgrpbillamt As Decimal = 0
            Dim advamt As Decimal = 0


            ' Summary boxes are reset to zero so a range with no matching rows shows 0 rather than
            ' the previous run's figures.
            txtopdamt.Text = 0
            txtreceiptamt.Text = 0
            txtsampleamttotal.Text = 0
            txtdischargeamt.Text = 0
            txtvoucheramt.Text = 0
            txtopdbillamt.Text = 0
            txtipdamt.Text = 0
            txttotalamt.Text = 0
            txtsamplecash.Text = 0
            txtonlinerecsample.Text = 0

            Dim smtotalcash As Decimal = 0
            Dim smtotalonline As Decimal = 0
            Dim dischargeamt As Decimal = 0
            Dim totalvamt As Decimal = 0
            cmbusername.Text = ""
            ' All three grids are cleared so rows from an earlier run are not mixed into this one.
            datagrideview1.Rows.Clear()
            DataGridView1samplegroupreport.Rows.Clear()
            DataGridView1testname.Rows.Clear()

            ' Registration receipts. Column 2 holds the receipt-type label that tells rows apart,
            ' the fee goes in column 4, and regid goes in column 10 for the lookup loop below. The
            ' ? placeholder is the consultant name; OleDb binds parameters by position, not by the
            ' @name given.
            cmd = New OleDbCommand("select regdate,regid,namepatient,paidfee,remarks,regid,consltant,username,entrytime,patientno,refby,cashreceive,otherreceive from registration where consltant=? and regdate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@doctor", cmbdoctorconstlat.Text)
            reader = cmd.ExecuteReader
            While (reader.Read())
                datagrideview1.Rows.Add(reader(0), reader(1), "REG_RECEIPT", reader(2), reader(3), 0, reader(4), 0, 0, 0, reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                regamt = regamt + Val(reader(3))
            End While
            reader.Close()
            ' IPD service receipts, taking only rows with receiveamt above zero; the IPD
            ' registration number goes in column 10.
            cmd = New OleDbCommand("select servicedate,regnoipd,patientname,receiveamt,doctocrname,username,entrytime from ipdservice where doctocrname=? and servicedate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and receiveamt>0", cnt)
            cmd.Parameters.AddWithValue("@doctor", cmbdoctorconstlat.Text)
            reader = cmd.ExecuteReader
            While (reader.Read())
                datagrideview1.Rows.Add(reader(0) & " ", "Reg No.-" & reader(1), "IPD_RECEIPT", reader(2), reader(3), 0, 0, 0, 0, 0, reader(1), reader(4), reader(5), reader(6))
                advamt = advamt + Val(reader(3))
            End While
            reader.Close()
            ' Discharge bills paid by the patient, counted as card plus cash amount, with the
            ' AYUSHMAN and INSURANCE sponsors left out. DISTINCT collapses rows with identical
            ' date, number, name and amount.
            cmd = New OleDbCommand("select distinct dischargedate,regnoipd,patientname,cardamt+cashamt,0,0,0 from dischargebill where doctocrname=? and sponsarname<>'AYUSHMAN' and sponsarname<>'INSURANCE' and dischargedate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@doctor", cmbdoctorconstlat.Text)
            reader = cmd.ExecuteReader
            While (reader.Read())
                datagrideview1.Rows.Add(reader(0) & " ", "Reg No.-" & reader(1), "DISCHARGE_RECEIPT", reader(2), reader(3), 0, 0, 0, 0, 0, reader(1), reader(4), reader(5), reader(6))

                discamt = discamt + Val(reader(3))
            End While
            reader.Close()
            ' OPD bills are counted on their bill date with totalpay. The next query counts the
            ' later payment on lastdate, so one bill can add two rows, for example 300 on its OPD
            ' date and 200 on its last-payment date.
            cmd = New OleDbCommand("select op.opddate,op.entryno,op.totalpay from opdbillshort op,opddetail d where op.entryno=d.opdno and d.doctorname=? and op.opddate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and op.totalpay>0", cnt)
            cmd.Parameters.AddWithValue("@doctor", cmbdoctorconstlat.Text)
            reader = cmd.ExecuteReader
            While (reader.Read())
                datagrideview1.Rows.Add(reader(0) & " ", reader(1), "OPD_RECEIPT", "", reader(2), 0, 0, 0, 0, 0, reader(1), 0)
                opdbillamt = opdbillamt + Val(reader(2))
            End While
            reader.Close()
            cmd = New OleDbCommand("select op.lastdate,op.entryno,op.lastpayment from opdbillshort op ,opddetail d where op.entryno=d.opdno and d.doctorname=? and op.lastdate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and op.lastpayment>0", cnt)
            cmd.Parameters.AddWithValue("@doctor", cmbdoctorconstlat.Text)
            reader = cmd.ExecuteReader
            While (reader.Read())
                datagrideview1.Rows.Add(reader(0) & " ", reader(1), "OPD_RECEIPT_LST", "", reader(2), 0, 0, 0, 0, 0, reader(1), 0)
                opdgrpbillamt = opdgrpbillamt + Val(reader(2))
            End While
            reader.Close()
            Dim I As Integer
            ' For every row added so far, the patient name (cell 3) and consultant (cell 11) are
            ' overwritten from registration where regid equals cell 10. This runs before the
            ' sample and voucher queries, so those rows keep the values from their own tables.
            ' When no registration row matches, the cells stay as they were.
            For I = 0 To datagrideview1.Rows.Count - 1
                cmd = New OleDbCommand("select namepatient,consltant from registration where regid=" & datagrideview1.Rows(I).Cells(10).Value & "", cnt)
                reader = cmd.ExecuteReader
                While (reader.Read())
                    datagrideview1.Rows(I).Cells(3).Value = reader(0)
                    datagrideview1.Rows(I).Cells(11).Value = reader(1)
                End While
                reader.Close()
            Next
            ' Sample receipts are listed in the grid but added to no running sum, so they do not
            ' enter column 4 of the total row.
            cmd = New OleDbCommand("select receivedate,idno,paitentname,paidamt,patientregno,drconsltant,username,entrytime,tokenon,selectdoctor from sampleentry where selectdoctor=? and receivedate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and paidamt>0", cnt)
            cmd.Parameters.AddWithValue("@doctor", cmbdoctorconstlat.Text)
            reader = cmd.ExecuteReader
            While (reader.Read())
                datagrideview1.Rows.Add(reader(0) & " ", reader(1), "SAMPLE_RECEIPT", reader(2), reader(3), 0, 0, 0, 0, 0, reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
            End While
            reader.Close()
            txtduesamt.Text = 0
            txtdisamt.Text = 0
            ' Aggregates over the same sample rows. SUM over no rows returns one row of NULLs; the
            ' IsDBNull check on the first column turns that case into zeros.
            cmd = New OleDbCommand("select sum(dueamt),sum(disamt),sum(cashpay),sum(otherpay) from sampleentry where selectdoctor=? and receivedate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and paidamt>0", cnt)
            cmd.Parameters.AddWithValue("@doctor", cmbdoctorconstlat.Text)
            reader = cmd.ExecuteReader
            While (reader.Read())
                If IsDBNull(reader(0)) Then
                    txtduesamt.Text = 0
                    txtdisamt.Text = 0
                    smtotalcash = 0
                    smtotalonline = 0
                Else
                    txtduesamt.Text = reader(0)
                    txtdisamt.Text = reader(1)
                    txtsamplecash.Text = reader(2)
                    txtonlinerecsample.Text = reader(3)
                    smtotalcash = reader(2)
                    smtotalonline = reader(3)
                End If
            End While
            reader.Close()

            ' Vouchers whose account name is the consultant. The amount goes in column 5 instead
            ' of the receipt column, and the row's type label comes from entrytype.
            cmd = New OleDbCommand("select entrydate,entryno,accountname,expamount,remarks,chddno,username,entrytype from voucherhospital where accountname=? and entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@doctor", cmbdoctorconstlat.Text)
            reader = cmd.ExecuteReader
            While (reader.Read())
                datagrideview1.Rows.Add(reader(0) & " ", reader(1), reader(7), reader(2), 0, reader(3), reader(4), reader(5), 0, 0, 0, 0, reader(6))
                voucheramt += reader(3)
                totalvamt += reader(3)
            End While
            reader.Close()
            ' Each date cell is read back as text and parsed into a Date, so the sort below is
            ' chronological instead of alphabetical. Date.Parse ignores the trailing space added
            ' by the concatenations above, and the format shows the dates as day/month/year.
            datagrideview1.Columns(0).DefaultCellStyle.Format = "dd/MM/yyyy"
            For i = 0 To datagrideview1.Rows.Count - 1
                Dim Str1 As String = datagrideview1.Rows(i).Cells(0).Value
                Dim dtt As Date = Date.Parse(Str1)
                datagrideview1.Rows(i).Cells(0).Value = dtt
            Next
            ' Sorting happens before the total row is appended, so the total row stays last.
            datagrideview1.Sort(Column1, System.ComponentModel.ListSortDirection.Ascending)

            ' Column 4 of the total row sums registration, IPD, discharge and both OPD receipt
            ' kinds, e.g. 500 + 1000 + 2000 + 300 + 200 = 4000. Column 5 carries the voucher
            ' total.
            datagrideview1.Rows.Add("", "", "", "Total Amount :", discamt + regamt + advamt + opdbillamt + opdgrpbillamt, totalvamt)
            DataGridView1samplegroupreport.Rows.Clear()
            ' Test groups come from every sample detail in the range, not only this consultant's.
            ' The group list and columns 1 to 4 therefore cover all doctors.
            cmd = New OleDbCommand("select distinct acc.testgroup from sampledetails se,testname acc where se.testname=acc.testname and se.entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader
            While (reader.Read())
                DataGridView1samplegroupreport.Rows.Add(reader(0), 0)
            End While
            reader.Close()
            Dim I2 As Integer
            For I2 = 0 To DataGridView1samplegroupreport.Rows.Count - 1
                ' Column 1 is the group's total receivetestamt; each non-null sum is also added to
                ' sampleamts.
                cmd = New OleDbCommand("select sum(se.receivetestamt) from sampledetails se,testname acc where se.testname=acc.testname and acc.testgroup=? and se.entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("@testgroup", DataGridView1samplegroupreport.Rows(I2).Cells(0).Value)
                reader = cmd.ExecuteReader
                While (reader.Read())
                    If IsDBNull(reader(0)) Then
                        DataGridView1samplegroupreport.Rows(I2).Cells(1).Value = 0
                    Else
                        DataGridView1samplegroupreport.Rows(I2).Cells(1).Value = reader(0)
                        sampleamts = sampleamts + Val(reader(0))
                    End If
                End While
                reader.Close()
                ' Columns 2 and 3 split the same sum by whether se.regno is non-zero or zero.
                cmd = New OleDbCommand("select sum(se.receivetestamt) from sampledetails se,testname acc where se.testname=acc.testname and acc.testgroup=? and se.entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and se.regno<>" & 0 & "", cnt)
                cmd.Parameters.AddWithValue("@testgroup", DataGridView1samplegroupreport.Rows(I2).Cells(0).Value)
                reader = cmd.ExecuteReader
                While (reader.Read())
                    If IsDBNull(reader(0)) Then
                        DataGridView1samplegroupreport.Rows(I2).Cells(2).Value = 0
                    Else
                        DataGridView1samplegroupreport.Rows(I2).Cells(2).Value = reader(0)

                    End If
                End While
                reader.Close()
                cmd = New OleDbCommand("select sum(se.receivetestamt) from sampledetails se,testname acc where se.testname=acc.testname and acc.testgroup=? and se.entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and se.regno=" & 0 & "", cnt)
                cmd.Parameters.AddWithValue("@testgroup", DataGridView1samplegroupreport.Rows(I2).Cells(0).Value)
                reader = cmd.ExecuteReader
                While (reader.Read())
                    If IsDBNull(reader(0)) Then
                        DataGridView1samplegroupreport.Rows(I2).Cells(3).Value = 0
                    Else
                        DataGridView1samplegroupreport.Rows(I2).Cells(3).Value = reader(0)

                    End If
                End While
                reader.Close()
                ' Column 4 counts the group's detail rows in the range. COUNT returns 0 rather
                ' than NULL when nothing matches, so the Else branch supplies the value.
                cmd = New OleDbCommand("select count(acc.testgroup) from sampledetails se,testname acc where se.testname=acc.testname and acc.testgroup=? and se.entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("@testgroup", DataGridView1samplegroupreport.Rows(I2).Cells(0).Value)
                reader = cmd.ExecuteReader
                While (reader.Read())
                    If IsDBNull(reader(0)) Then
                        DataGridView1samplegroupreport.Rows(I2).Cells(4).Value = 0
                    Else
                        DataGridView1samplegroupreport.Rows(I2).Cells(4).Value = reader(0)

                    End If
                End While
                reader.Close()
                ' Columns 6 and 7 narrow the group to this consultant by joining sampleentry. The
                ' doctor parameter is added before the test group because the placeholders are
                ' filled in order. Column 5 is left untouched.
                cmd = New OleDbCommand("select sum(se.receivetestamt) from sampledetails se,sampleentry s,testname acc where s.idno=se.idno and se.testname=acc.testname and s.selectdoctor=? and acc.testgroup=? and se.entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("@doctor", cmbdoctorconstlat.Text)
                cmd.Parameters.AddWithValue("@testgroup", DataGridView1samplegroupreport.Rows(I2).Cells(0).Value)
                reader = cmd.ExecuteReader
                While (reader.Read())
                    If IsDBNull(reader(0)) Then
                        DataGridView1samplegroupreport.Rows(I2).Cells(6).Value = 0
                    Else
                        DataGridView1samplegroupreport.Rows(I2).Cells(6).Value = reader(0)

                    End If
                End While
                reader.Close()
                cmd = New OleDbCommand("select sum(se.otherpay) from sampledetails se,sampleentry s,testname acc where s.idno=se.idno and se.testname=acc.testname and s.selectdoctor=? and acc.testgroup=? and se.entrydate between #" & datetimepicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("@doctor", cmbdoctorconstlat.Text)
                cmd.Parameters.AddWithValue("@testgroup", DataGridView1samplegroupreport.Rows(I2).Cells(0).Value)
                reader = cmd.ExecuteReader
                While (reader.Read())
                    If IsDBNull(reader(0)) Then
                        DataGridView1samplegroupreport.Rows(I2).Cells(7).Value = 0
                    Else
                        DataGridView1samplegroupreport.Rows(I2).Cells(7).Value = reader(0)

                    End If
                End While
                reader.Close()
            Next
            GroupBox1.Hide()
            PictureBox2.Hide()
            ' Cash and online totals each add five boxes through Val, which reads empty or
            ' non-numeric text as 0. Only txtsamplecash and txtonlinerecsample are set above; the
            ' other boxes keep whatever they already held.
            txtcashtotal.Text = Val(txtregcash.Text) + Val(txtsamplecash.Text) + Val(txtadvreccash.Text) + Val(txtopdbillcash.Text) + Val(txtdischargecash.Text)
            txtonlinetotal.Text = Val(txtopdregonline.Text) + Val(txtonlinerecsample.Text) + Val(txtadvreconline.Text) + Val(txtopdbillonline.Text) + Val(txtdischargeonline.Text)
        Catch ex As Exception
            ' The reader is shared across queries, so it is closed here if a query failed while it
            ' was open. Otherwise the next ExecuteReader on the same connection would fail while
            ' that reader stays open.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
