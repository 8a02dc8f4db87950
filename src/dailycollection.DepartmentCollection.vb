' Fills the daily collection grid for one department and date range, then totals the money taken
' in. A click first resets every on-screen total and the form-level accumulators. It then runs the
' query block whose label equals cmbdepartment.Text, adds one grid row per record and sums amounts
' into those fields. Finally it copies the sums into the text boxes. All queries share the form's
' cmd, reader and cnt fields, so each reader is closed before the next command runs, and cnt must
' already be open.
Imports System.Data.OleDb

Partial Public Class dailycollection
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only one department block can match the combo text, so a click reports a single department.
    ''' An unrecognised text leaves the grid empty and every total at zero apart from advamt, which
    ''' this handler adds to the total but does not reset.
    ''' </summary>
    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        datagrideview1.Rows.Clear()
        GroupBox1.Hide()
        PictureBox2.Show()
        cmbdoctorconstlat.Text = ""

        cmbusername.Text = ""
        ' Assigning 0 to a Text property stores the string "0"; later code reads these boxes back
        ' through Val.
        txtcashtotal.Text = 0
        txtonlinetotal.Text = 0
        totalcollection = 0
        recamt = 0
        regamt = 0
        sampleamt = 0
        dischargeamt = 0
        voucheramt = 0
        opdbillamt = 0
        opdbillamtlst = 0
        ipdamt = 0
        txtopdamt.Text = 0
        txtreceiptamt.Text = 0
        txtsampleamttotal.Text = 0
        txtdischargeamt.Text = 0
        txtvoucheramt.Text = 0
        txtopdbillamt.Text = 0
        txtopdbillcash.Text = 0
        txtipdamt.Text = 0
        txttotalamt.Text = 0
        txtsamplecash.Text = 0
        txtonlinerecsample.Text = 0
        samplecashrec = 0
        sampleotherrec = 0
        txtopdbillcash.Text = 0
        txtopdbillonline.Text = 0


        Dim tamt As Decimal = 0
        Dim tamt1 As Decimal = 0
        cmbusername.Text = ""
        datagrideview1.Rows.Clear()
        DataGridView1samplegroupreport.Rows.Clear()
        DataGridView1testname.Rows.Clear()
        If cmbdepartment.Text = "ADV RECEIPT" Then
            cmd = New OleDbCommand("select * from moneyreceiptamt where recdate between ? and ?", cnt)
            ' OleDb binds ? placeholders by position, so the start date must be added before the
            ' end date whatever names are given; .Date drops the time of day from both pickers.
            cmd.Parameters.AddWithValue("@startdate", datetimepicker1start.Value.Date)
            cmd.Parameters.AddWithValue("@enddate", DateTimePicker1end.Value.Date)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Appending a space turns the date into text for the grid. Column 4 holds the
                ' received amount and column 5 the paid-out amount, a layout the other department
                ' blocks follow.
                datagrideview1.Rows.Add(reader(1) & " ", reader(0), reader(9), reader(3), reader(7), 0, reader(8), reader(12), reader(11), 0, reader(10), 0, reader(15), reader(16), "", "", reader(17), reader(18))
                recamt += Val(reader(7))

            End While
            reader.Close()
        End If

        If cmbdepartment.Text = "OPD REGISTRATION" Then

            cmd = New OleDbCommand("select regdate,regid,namepatient,paidfee,remarks,regid,consltant,username,entrytime,patientno,refby,cashreceive,otherreceive from registration where regdate between ? and ? and paidfee>0", cnt)
            cmd.Parameters.AddWithValue("@startdate", datetimepicker1start.Value.Date)
            cmd.Parameters.AddWithValue("@enddate", DateTimePicker1end.Value.Date)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Unlike most blocks the date is added as-is, and cashreceive and otherreceive
                ' fill the last two columns.
                datagrideview1.Rows.Add(reader(0), reader(1), "REG_RECEIPT", reader(2), reader(3), 0, reader(4), 0, 0, 0, reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                regamt += Val(reader(3))

            End While
            reader.Close()
        End If

        If cmbdepartment.Text = "IPD" Then
            cmd = New OleDbCommand("select servicedate,regnoipd,patientname,receiveamt,doctocrname,username,entrytime from ipdservice where servicedate between ? and ? and receiveamt>0", cnt)
            cmd.Parameters.AddWithValue("@startdate", datetimepicker1start.Value.Date)
            cmd.Parameters.AddWithValue("@enddate", DateTimePicker1end.Value.Date)
            reader = cmd.ExecuteReader
            While reader.Read
                datagrideview1.Rows.Add(reader(0) & " ", "Reg No.-" & reader(1), "IPD_RECEIPT", reader(2), reader(3), 0, 0, 0, 0, 0, reader(1), reader(4), reader(5), reader(6))
                ipdamt += Val(reader(3))

            End While
            reader.Close()
        End If
        If cmbdepartment.Text = "DISCHARGE" Then

            txtdischargecash.Text = 0
            txtdischargeonline.Text = 0
            txtdischargeamtdiff.Text = 0
            ' AYUSHMAN and INSURANCE sponsored discharges are left out, and the amount is card
            ' plus cash, so a bill with 300 cash and 200 card gives 500.
            cmd = New OleDbCommand("select  distinct dischargedate,regnoipd,patientname,cardamt+cashamt,0,username,entrytime,cashamt,cardamt from dischargebill where sponsarname<>'AYUSHMAN' and sponsarname<>'INSURANCE' and dischargedate between ? and ?", cnt)
            cmd.Parameters.AddWithValue("@startdate", datetimepicker1start.Value.Date)
            cmd.Parameters.AddWithValue("@enddate", DateTimePicker1end.Value.Date)
            reader = cmd.ExecuteReader
            While reader.Read
                datagrideview1.Rows.Add(reader(0) & " ", "Reg No.-" & reader(1), "DISCHARGE_RECEIPT", reader(2), reader(3), 0, 0, 0, 0, 0, reader(1), reader(4), reader(5), reader(6))
                dischargeamt += Val(reader(3))
                ' Text += Double adds numerically because VB converts the text to a number, so
                ' these boxes hold running sums rather than concatenated strings.
                txtdischargecash.Text += Val(reader(7))
                txtdischargeonline.Text += Val(reader(8))
                ' Recomputed on every row; with the 300/200 bill, 500 minus online 200 and cash
                ' 300 leaves a difference of 0.
                txtdischargeamtdiff.Text = dischargeamt - Val(Val(txtdischargeonline.Text) + Val(txtdischargecash.Text))
            End While
            reader.Close()
            ' A second pass fills doctor, user and entry time for each discharge row, keyed on the
            ' registration number kept in column 10; if several bill rows match, the last one read
            ' wins.
            For i As Integer = 0 To datagrideview1.Rows.Count - 1

                If datagrideview1.Rows(i).Cells(2).Value = "DISCHARGE_RECEIPT" Then
                    cmd = New OleDbCommand("select doctocrname,username,entrytime from dischargebill where regnoipd=?", cnt)
                    cmd.Parameters.AddWithValue("@regnoipd", datagrideview1.Rows(i).Cells(10).Value)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        datagrideview1.Rows(i).Cells(11).Value = reader(0)
                        datagrideview1.Rows(i).Cells(12).Value = reader(1)
                        datagrideview1.Rows(i).Cells(13).Value = reader(2)
                    End While
                    reader.Close()

                End If
            Next


        End If
        If cmbdepartment.Text = "OPD BILL" Then
            cmd = New OleDbCommand("select opddate,entryno,patientname,totalpay,patientremarks,regno,username,entrytime from opdbillshort where opddate between ? and ? and totalpay>0", cnt)
            cmd.Parameters.AddWithValue("@startdate", datetimepicker1start.Value.Date)
            cmd.Parameters.AddWithValue("@enddate", DateTimePicker1end.Value.Date)
            reader = cmd.ExecuteReader
            While reader.Read
                datagrideview1.Rows.Add(reader(0) & " ", "E.No." & reader(1), "OPD_RECEIPT", reader(2), reader(3), 0, reader(4), 0, 0, 0, reader(5), 0, reader(6), reader(7))
                opdbillamt += Val(reader(3))
            End While
            reader.Close()
            ' Later part-payments are matched on lastdate, not opddate, and go into opdbillamtlst;
            ' they count toward the grand total but not toward txtopdbillamt.
            cmd = New OleDbCommand("select lastdate,entryno,lastpayment from opdbillshort where lastdate between ? and ? and lastpayment>0", cnt)
            cmd.Parameters.AddWithValue("@startdate", datetimepicker1start.Value.Date)
            cmd.Parameters.AddWithValue("@enddate", DateTimePicker1end.Value.Date)
            reader = cmd.ExecuteReader
            While reader.Read
                datagrideview1.Rows.Add(reader(0) & " ", reader(1), "OPD_RECEIPT_LST", "", reader(2), 0, 0, 0, 0, 0, reader(1), 0)
                opdbillamtlst += Val(reader(2))
            End While
            reader.Close()
            cmd = New OleDbCommand("select sum(cashrec),sum(onlinerec) from opdbillshort where opddate between ? and ?", cnt)
            cmd.Parameters.AddWithValue("@startdate", datetimepicker1start.Value.Date)
            cmd.Parameters.AddWithValue("@enddate", DateTimePicker1end.Value.Date)
            reader = cmd.ExecuteReader
            While reader.Read
                ' SUM over no matching rows returns a single NULL row, which is turned into zeros
                ' instead of being passed to Val.
                If IsDBNull(reader(0)) Then : txtopdbillcash.Text = 0
                    txtopdbillonline.Text = 0
                Else
                    txtopdbillcash.Text = Val(txtopdbillcash.Text) + Val(reader(0))
                    txtopdbillonline.Text = Val(txtopdbillonline.Text) + Val(reader(1))
                End If
            End While
            reader.Close()
        End If


        If cmbdepartment.Text = "LAB/SAMPLE" Then

            cmd = New OleDbCommand("select receivedate,idno,paitentname,paidamt,patientregno,drconsltant,username,entrytime,tokenon,selectdoctor from sampleentry where receivedate between ? and ? and paidamt>0", cnt)
            cmd.Parameters.AddWithValue("@startdate", datetimepicker1start.Value.Date)
            cmd.Parameters.AddWithValue("@enddate", DateTimePicker1end.Value.Date)
            reader = cmd.ExecuteReader
            While reader.Read
                datagrideview1.Rows.Add(reader(0) & " ", reader(1), "SAMPLE_RECEIPT", reader(2), reader(3), 0, 0, 0, 0, 0, reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
                sampleamt += Val(reader(3))
            End While
            reader.Close()
            ' The per-row sum above is discarded; the lab figure comes from the cashpay sum
            ' instead.
            sampleamt = 0
            cmd = New OleDbCommand("select sum(se.cashpay) from sampleentry se where se.receivedate between ? and ?", cnt)
            cmd.Parameters.AddWithValue("@startdate", datetimepicker1start.Value.Date)
            cmd.Parameters.AddWithValue("@enddate", DateTimePicker1end.Value.Date)
            reader = cmd.ExecuteReader
            While reader.Read
                ' In a single-line If everything after Else belongs to Else, so on NULL the cash
                ' box keeps the 0 set at the start.
                If IsDBNull(reader(0)) Then sampleamt = 0 Else sampleamt += Val(reader(0)) : txtsamplecash.Text = sampleamt
            End While
            reader.Close()

        End If
        If cmbdepartment.Text = "EXP A/C" Then

            cmd = New OleDbCommand("select entrydate,entryno,accountname,expamount,remarks,chddno,username,entrytype,entrytime from voucherhospital where entrydate between ? and ?", cnt)
            cmd.Parameters.AddWithValue("@startdate", datetimepicker1start.Value.Date)
            cmd.Parameters.AddWithValue("@enddate", DateTimePicker1end.Value.Date)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Expense rows put the amount in column 5 and entrytype in the type column, and no
                ' >0 filter applies.
                datagrideview1.Rows.Add(reader(0) & " ", reader(1), reader(7), reader(2), 0, reader(3), reader(4), reader(5), 0, 0, 0, 0, reader(6), reader(8))
                tamt1 += reader(3)
                voucheramt += reader(3)
            End While
            reader.Close()
        End If

        txtopdamt.Text = regamt
        txtreceiptamt.Text = recamt
        ' txtonlinerecsample is zeroed at the start and not refilled here, so the sample total
        ' equals the cash sum.
        txtsampleamttotal.Text = Val(txtsamplecash.Text) + Val(txtonlinerecsample.Text)
        txtdischargeamt.Text = dischargeamt
        txtvoucheramt.Text = voucheramt
        txtopdbillamt.Text = opdbillamt
        txtipdamt.Text = ipdamt
        txtvoucheramt.Text = voucheramt
        ' All receipts plus advamt, minus expenses: registration 500, discharge 2000 and vouchers
        ' 300 with everything else zero give 2200.
        txttotalamt.Text = Val(regamt + recamt + Val(txtsampleamttotal.Text) + dischargeamt + opdbillamt + ipdamt + opdbillamtlst + advamt) - voucheramt

    End Sub
End Class
