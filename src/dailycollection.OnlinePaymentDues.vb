' Fills the daily collection form's reconciliation boxes for the range chosen in the two date
' pickers, running one aggregate query per source: sample entries, registrations, advance
' receipts, discharge bills and hospital vouchers. For each source it writes cash, online and
' difference figures into text boxes. onlinepaymentwithdues covers every user, while
' onlinepaymentwithduesuserwise runs the same queries narrowed to the name in cmbusername. Both
' share the form's cmd, reader and cnt, so cnt must already be open and each reader is closed
' before the next command runs. The three buttons open other forms owned by this one.
Imports System.Data.OleDb
Partial Public Class dailycollection
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cash and other-payment totals of sample entries from the latest query. The userwise routine
    ''' updates only the other-payment total, so the cash total keeps whatever an earlier all-users
    ''' run left.
    ''' </summary>
    Private samplecashrec As Decimal
    Private sampleotherrec As Decimal
    Private recamt As Decimal

    Public Sub onlinepaymentwithdues()

        ' Both boxes are zeroed first, so they read 0 even if the reader returns no row at all.
        txtduesamt.Text = 0
        txtdisamt.Text = 0

        'CASH RECEVED  SAMPLE TEST
        cmd = New OleDbCommand("select sum(dueamt),sum(disamt),sum(cashpay),sum(otherpay) from sampleentry where receivedate between #" + datetimepicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "# and paidamt>0", cnt)
        reader = cmd.ExecuteReader
        ' A SUM query with no matching rows still returns one row whose columns are all null, so
        ' the loop body runs once and the null branch writes zeros.
        Do While reader.Read()
            If IsDBNull(reader(0)) Then
                txtduesamt.Text = 0
                txtdisamt.Text = 0
                samplecashrec = 0
                sampleotherrec = 0
            Else
                txtduesamt.Text = reader(0)
                txtdisamt.Text = reader(1)
                txtonlinerecsample.Text = reader(3)
                samplecashrec = reader(2)
                sampleotherrec = reader(3)
            End If
        Loop
        reader.Close()

        'REGISTRATION PAYMENT PAID LATEST FORMAT
        'CASH RECEVED REG AMT
        txtregcash.Text = 0
        txtopdregonline.Text = 0
        txtregamtdiff.Text = 0
        ' Dates are written as MM-dd-yyyy between # signs, an Access date literal read month
        ' first. BETWEEN includes both end days.
        cmd = New OleDbCommand("select sum(otherreceive),sum(cashreceive),sum(paidfee) from registration where regdate between #" + datetimepicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "#", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            If IsDBNull(reader(0)) Then
                txtregcash.Text = 0
                txtopdregonline.Text = 0
            Else
                txtregcash.Text = reader(1)
                txtopdregonline.Text = reader(0)
                ' Paid fee minus online plus cash. For example, paidfee 1000, otherreceive 300 and
                ' cashreceive 600 give 100. When the sums are null, the difference stays at the 0
                ' set before the query.
                txtregamtdiff.Text = reader(2) - Val(reader(0) + reader(1))
            End If
        Loop
        reader.Close()

        ' advance money received
        txtadvreccash.Text = 0
        txtadvreconline.Text = 0
        txtadvrecdiff.Text = 0
        ' Follows the registration pattern: recamt minus otherpay plus cashpay goes to the
        ' difference box.
        cmd = New OleDbCommand("select sum(otherpay),sum(cashpay),sum(recamt) from moneyreceiptamt where recdate between #" + datetimepicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "#", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            If IsDBNull(reader(0)) Then
                txtadvreccash.Text = 0
                txtadvreconline.Text = 0
            Else
                txtadvreccash.Text = reader(1)
                txtadvreconline.Text = reader(0)
                txtadvrecdiff.Text = reader(2) - Val(reader(0) + reader(1))
            End If
        Loop
        reader.Close()

        'discharge bill money receupt
        txtdischargeamtdiff.Text = 0
        ' Running cash plus card total over the discharge rows. The null branch restarts it at
        ' zero.
        Dim disventricard As Decimal = 0
        ' DISTINCT collapses rows with the same cash and card pair, so two bills with equal
        ' amounts add to the total once. Bills whose sponsor is AYUSHMAN or INSURANCE are left
        ' out.
        cmd = New OleDbCommand("select  distinct cashamt,cardamt,cashamt+cardamt from dischargebill where sponsarname<>'AYUSHMAN' and sponsarname<>'INSURANCE' and dischargedate between #" + datetimepicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "#", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            If IsDBNull(reader(0)) Then
                txtdischargeonline.Text = 0
                disventricard = 0
            Else
                ' Example: rows (500, 200, 700) and (300, 0, 300) bring the total to 1000. With
                ' 400 in the online box and 500 in the cash box, the difference shows 100.
                disventricard = disventricard + Val(reader(2))
                ' Each row overwrites this box, so it ends with the running bill total after the last
                ' row, set against whatever the two discharge boxes show at that moment.
                txtdischargeamtdiff.Text = disventricard - Val(Val(txtdischargeonline.Text) + Val(txtdischargecash.Text))
            End If
        Loop
        reader.Close()

        ' voucher bill online
        txtvoucash.Text = 0
        txtvouonline.Text = 0
        txtvouchaerdiff.Text = 0
        cmd = New OleDbCommand("select sum(cashpay),sum(otherpay),sum(expamount) from voucherhospital where entrydate between #" + datetimepicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "#", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            If IsDBNull(reader(0)) Then
                txtvoucash.Text = 0
                txtvouonline.Text = 0
                txtvouchaerdiff.Text = 0
            Else
                txtvoucash.Text = reader(0)
                txtvouonline.Text = reader(1)
                ' The difference reads back the two boxes just written through Val. For example,
                ' expamount 2000, cash 1200 and online 500 give 300.
                txtvouchaerdiff.Text = Val(reader(2)) - Val(Val(txtvoucash.Text) + Val(txtvouonline.Text))
            End If
        Loop
        reader.Close()

    End Sub

    ''' <summary>
    ''' Same five steps as onlinepaymentwithdues, but each query adds username=? and binds
    ''' cmbusername.Text. Dates are still concatenated into the text.
    ''' </summary>
    Public Sub onlinepaymentwithduesuserwise()
        txtduesamt.Text = 0
        txtdisamt.Text = 0
        'CASH RECEVED  SAMPLE TEST
        cmd = New OleDbCommand("select sum(dueamt),sum(disamt),sum(cashpay),sum(otherpay) from sampleentry where username=? and receivedate between #" + datetimepicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "# and paidamt>0", cnt)
        ' OleDb binds parameters by position, so this one value fills the single ? in the query,
        ' and the name "?" plays no part in matching.
        cmd.Parameters.AddWithValue("?", cmbusername.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            If IsDBNull(reader(0)) Then
                txtduesamt.Text = 0
                txtdisamt.Text = 0
                ' Unlike the all-users routine, samplecashrec is left untouched here in both
                ' branches.
                sampleotherrec = 0
            Else
                txtduesamt.Text = reader(0)
                txtdisamt.Text = reader(1)
                txtonlinerecsample.Text = reader(3)
                sampleotherrec = reader(3)
            End If
        Loop
        reader.Close()

        'REGISTRATION PAYMENT PAID LATEST FORMAT
        'CASH RECEVED REG AMT
        txtregcash.Text = 0
        txtopdregonline.Text = 0
        txtregamtdiff.Text = 0
        cmd = New OleDbCommand("select sum(otherreceive),sum(cashreceive),sum(paidfee) from registration where  username=? and regdate between #" + datetimepicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "#", cnt)
        cmd.Parameters.AddWithValue("?", cmbusername.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            If IsDBNull(reader(0)) Then
                txtregcash.Text = 0
                txtopdregonline.Text = 0
            Else
                txtregcash.Text = reader(1)
                txtopdregonline.Text = reader(0)
                ' Paid fee minus online plus cash, as in the all-users routine, for this user's
                ' registrations only.
                txtregamtdiff.Text = reader(2) - Val(reader(0) + reader(1))
            End If
        Loop
        reader.Close()

        ' advance money received

        txtadvreccash.Text = 0
        txtadvreconline.Text = 0
        txtadvrecdiff.Text = 0
        cmd = New OleDbCommand("select sum(otherpay),sum(cashpay),sum(recamt) from moneyreceiptamt where  username=? and recdate between #" + datetimepicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "#", cnt)
        cmd.Parameters.AddWithValue("?", cmbusername.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            If IsDBNull(reader(0)) Then
                txtadvreccash.Text = 0
                txtadvreconline.Text = 0
            Else
                txtadvreccash.Text = reader(1)
                txtadvreconline.Text = reader(0)
                txtadvrecdiff.Text = reader(2) - Val(reader(0) + reader(1))
            End If
        Loop
        reader.Close()

        'discharge bill money receupt
        txtdischargeamtdiff.Text = 0
        Dim disventricard As Decimal = 0
        cmd = New OleDbCommand("select  distinct cashamt,cardamt,cashamt+cardamt from dischargebill where  username=? and sponsarname<>'AYUSHMAN' and sponsarname<>'INSURANCE' and dischargedate between #" + datetimepicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "#", cnt)
        cmd.Parameters.AddWithValue("?", cmbusername.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            ' Unlike the all-users routine, this null branch leaves the discharge online box as it
            ' was.
            If IsDBNull(reader(0)) Then
                disventricard = 0
            Else
                disventricard = disventricard + Val(reader(2))
                ' The difference is set against the discharge cash and online boxes as they stand,
                ' since this routine never fills them.
                txtdischargeamtdiff.Text = disventricard - Val(Val(txtdischargeonline.Text) + Val(txtdischargecash.Text))
            End If
        Loop
        reader.Close()


        ' voucher bill online
        txtvoucash.Text = 0
        txtvouonline.Text = 0
        txtvouchaerdiff.Text = 0
        cmd = New OleDbCommand("select sum(cashpay),sum(otherpay),sum(expamount) from voucherhospital where  username=? and entrydate between #" + datetimepicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "#", cnt)
        cmd.Parameters.AddWithValue("?", cmbusername.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read()
            If IsDBNull(reader(0)) Then
                txtvoucash.Text = 0
                txtvouonline.Text = 0
                txtvouchaerdiff.Text = 0
            Else
                txtvoucash.Text = reader(0)
                txtvouonline.Text = reader(1)
                ' Expense amount minus the cash and online sums just written, limited to this
                ' user's vouchers.
                txtvouchaerdiff.Text = Val(reader(2)) - Val(Val(txtvoucash.Text) + Val(txtvouonline.Text))
            End If
        Loop
        reader.Close()

    End Sub

    Private Sub Button10_Click(sender As Object, e As System.EventArgs) Handles Button10.Click
        ' userpaymentreport is a default form instance, so repeated clicks show the same window.
        ' Ownership keeps it above this form and closes it with this form.
        Me.AddOwnedForm(userpaymentreport)
        userpaymentreport.Show()
    End Sub

    Private Sub Button11_Click(sender As Object, e As System.EventArgs) Handles Button11.Click
        ' Opens sampleerrorsetup modelessly as an owned form, so this form stays usable while it
        ' is open.
        Me.AddOwnedForm(sampleerrorsetup)
        sampleerrorsetup.Show()
    End Sub

    Private Sub Button12_Click(sender As Object, e As System.EventArgs) Handles Button12.Click
        ' Same as the first report button, for userpaymentreport2.
        Me.AddOwnedForm(userpaymentreport2)
        userpaymentreport2.Show()
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub
End Class
