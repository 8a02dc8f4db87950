' Handles events on the sample entry form. Tests and package services are added to the bill grid
' while the total, net, paid and cash boxes stay in step, and amounts can be moved between cash
' and other payment. The payment split can be saved, and a bill can be reprinted. A reprint
' empties the reporta table and writes one row for each bill-grid row, joining form fields with
' that row's cells and its test group from testname; it then opens sampleprintview and logs the
' action in userwork. All handlers share the cmd, reader and cnt fields, and each closes the
' reader before it finishes.
Imports System.Data.OleDb
Partial Public Class sampleentry
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView1testname_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1testname.CellClick
        ' Looks up the clicked test by the name in column 0 of the test list. Each match is
        ' appended to the bill grid with its cost placed in both cell 3 and cell 4, zeros in the
        ' adjustment cells, "No Any" in cell 10, and the current id, booking date, patient, reg no
        ' and bill no.
        cmd = New OleDb.OleDbCommand("select codeoftest, testname,nettestcost from testname where testname=?", cnt)
        cmd.Parameters.AddWithValue("@testname", Convert.ToString(DataGridView1testname.CurrentRow.Cells(0).Value))
        reader = cmd.ExecuteReader
        While (reader.Read())
            Me.DataGridView1username.Rows.Add("DEL", reader(0), reader(1), reader(2), reader(2), txtidno.Text, DATETIMEPIKER1testbooking.Text, cmbpatient.Text, cmbregno.Text, 0, "No Any", 0, 0, 0, txtregmaxbillno.Text)
            ' The cost is added to each of the four boxes. Val parses the box text first, so a
            ' total of "150" and a cost of 200 becomes "350", and an empty box counts as 0.
            txttotalamt.Text = Val(txttotalamt.Text) + reader(2)
            txtnetamt.Text = Val(txtnetamt.Text) + reader(2)
            txtpaidamt.Text = Val(txtpaidamt.Text) + reader(2)
            txtcashpay.Text = Val(txtcashpay.Text) + reader(2)
            ' Val reads only the leading digits of the added test's code. A value of "3" puts
            ' this date three days after booking, and a non-numeric value gives 0, which is the
            ' booking date itself.
            Me.DateTimePicker2.Value = DATETIMEPIKER1testbooking.Value.AddDays(Val(reader(0)))
        End While
        ' The reader is closed so that later handlers can run their own commands on cnt.
        reader.Close()
    End Sub

    Private Sub DataGridView1testname_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1testname.CellContentClick

    End Sub


    Private Sub DataGridView1testname_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1testname.KeyDown
        ' Key code 13 is Enter. It opens inventortestnamesample as an owned form and copies cell 0
        ' of the bill grid's current row into lblsearch on inventorypatientsample.
        If e.KeyCode = 13 Then
            Me.AddOwnedForm(inventortestnamesample)
            inventortestnamesample.Show()
            inventorypatientsample.lblsearch.Text = DataGridView1username.CurrentRow.Cells(0).Value

        End If
    End Sub

    Private Sub Chkpic_CheckedChanged(sender As Object, e As EventArgs) Handles Chkpic.CheckedChanged
        ' The test list grid and the select-all box CheckBox1 are shown and hidden together.
        If Chkpic.Checked = True Then

            DataGridView1testname.Show()
            CheckBox1.Show()

        Else

            DataGridView1testname.Hide()
            CheckBox1.Hide()
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged_1(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Ticking adds every row of the test list to the bill, and unticking does nothing. Rows
        ' already added stay, so ticking again adds them a second time and adds their costs to the
        ' totals again.
        If CheckBox1.Checked = True Then
            If DataGridView1testname.Rows.Count > 0 Then

                For i As Integer = 0 To DataGridView1testname.Rows.Count - 1

                    ' Uses the same lookup as a single click, once for row i. DateTimePicker2 ends
                    ' up set from the last test that was read.
                    cmd = New OleDb.OleDbCommand("select codeoftest, testname,nettestcost from testname where testname=?", cnt)
                    cmd.Parameters.AddWithValue("@testname", Convert.ToString(DataGridView1testname.Rows(i).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    While (reader.Read())
                        Me.DataGridView1username.Rows.Add("DEL", reader(0), reader(1), reader(2), reader(2), txtidno.Text, DATETIMEPIKER1testbooking.Text, cmbpatient.Text, cmbregno.Text, 0, "No Any", 0, 0, 0, txtregmaxbillno.Text)
                        txttotalamt.Text = Val(txttotalamt.Text) + reader(2)
                        txtnetamt.Text = Val(txtnetamt.Text) + reader(2)
                        txtpaidamt.Text = Val(txtpaidamt.Text) + reader(2)
                        txtcashpay.Text = Val(txtcashpay.Text) + reader(2)
                        Me.DateTimePicker2.Value = DATETIMEPIKER1testbooking.Value.AddDays(Val(reader(0)))
                    End While
                    reader.Close()
                Next
            Else
                ' Shown when the test list is empty.
                MsgBox("<-- Please Check Patient Test List Name -->")
            End If

        Else

        End If
    End Sub

    Private Sub txtduesnew_KeyDown(sender As Object, e As KeyEventArgs) Handles txtduesnew.KeyDown

    End Sub

    Private Sub txtduesnew_TextChanged(sender As Object, e As EventArgs) Handles txtduesnew.TextChanged

    End Sub

    Private Sub DateTimePicker3_KeyDown(sender As Object, e As KeyEventArgs) Handles DateTimePicker3.KeyDown
        ' Enter enables Button1 and moves focus to it.
        If e.KeyCode = 13 Then
            Button1.Enabled = True
            Button1.Select()
        Else

        End If
    End Sub

    Private Sub DateTimePicker3_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker3.ValueChanged

    End Sub

    Private Sub lblusermake_Click(sender As Object, e As EventArgs) Handles lblusermake.Click

    End Sub

    Private Sub btnreprint_Click(sender As Object, e As EventArgs) Handles btnreprint.Click


        If MsgBox("<-- DO YOU WANT TO PRINT --> ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' reporta is emptied first, so the print view sees only the rows of this bill.
            cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()

            For i As Integer = 0 To Me.DataGridView1username.Rows.Count - 1
                ' grouptype and printgruop are reset for each row. If no test matches, they
                ' stay empty, and if several match, the last one wins.
                grouptype = Nothing
                printgruop = Nothing
                ' The group and print group are looked up by the test name in cell 2 of the bill
                ' row.
                cmd = New OleDb.OleDbCommand("select testgroup,nameofchech from testname where testname=?", cnt)
                cmd.Parameters.AddWithValue("@testname", Convert.ToString(Me.DataGridView1username.Rows(i).Cells(2).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    grouptype = reader(0)
                    printgruop = reader(1)
                End While
                reader.Close()

                ' There are 48 columns, and r15 is not among them. OleDb binds ? placeholders by
                ' position and ignores the @names, so the AddWithValue calls below must stay in
                ' exactly this column order.
                cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r47,r48,r49) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                ' If(x, "") writes empty text in place of Nothing for the shared header fields.
                cmd.Parameters.AddWithValue("@r1", login.ComboBox1.Text)
                cmd.Parameters.AddWithValue("@r2", If(add1, ""))
                cmd.Parameters.AddWithValue("@r3", If(add2, ""))
                cmd.Parameters.AddWithValue("@r4", Me.DATETIMEPIKER1testbooking.Text)
                cmd.Parameters.AddWithValue("@r5", Me.DateTimePicker1.Text)
                cmd.Parameters.AddWithValue("@r6", Me.cmbpatient.Text)
                cmd.Parameters.AddWithValue("@r7", txtage.Text)
                cmd.Parameters.AddWithValue("@r8", cmbyear.Text)
                cmd.Parameters.AddWithValue("@r9", Me.cmbgender.Text)
                cmd.Parameters.AddWithValue("@r10", Me.txtmob.Text)
                cmd.Parameters.AddWithValue("@r11", Me.txtaddress.Text)
                cmd.Parameters.AddWithValue("@r12", Me.cmbdoctor.Text)
                cmd.Parameters.AddWithValue("@r13", Me.cmbperson.Text)
                cmd.Parameters.AddWithValue("@r14", Convert.ToString(DataGridView1username.Rows(i).Cells(1).Value))
                cmd.Parameters.AddWithValue("@r16", Convert.ToString(DataGridView1username.Rows(i).Cells(2).Value))
                cmd.Parameters.AddWithValue("@r17", Convert.ToString(DataGridView1username.Rows(i).Cells(3).Value))
                ' The bill-wide totals, discounts and due are repeated in every inserted row,
                ' while r14, r16, r17, r29, r41 and r44 come from the current grid row.
                cmd.Parameters.AddWithValue("@r18", txttotalamt.Text)
                cmd.Parameters.AddWithValue("@r19", txtdisper.Text)
                cmd.Parameters.AddWithValue("@r20", txtdisamt.Text)
                cmd.Parameters.AddWithValue("@r21", txtnetamt.Text)
                cmd.Parameters.AddWithValue("@r22", txtpaidamt.Text)
                cmd.Parameters.AddWithValue("@r23", txtdue.Text)
                cmd.Parameters.AddWithValue("@r24", txtconsl.Text)
                cmd.Parameters.AddWithValue("@r25", If(email, ""))
                cmd.Parameters.AddWithValue("@r26", If(website, ""))
                cmd.Parameters.AddWithValue("@r27", If(regno, ""))
                cmd.Parameters.AddWithValue("@r28", If(mobile1, ""))
                cmd.Parameters.AddWithValue("@r29", Convert.ToString(DataGridView1username.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("@r30", cmbregno.Text)
                cmd.Parameters.AddWithValue("@r31", lblusermake.Text)
                cmd.Parameters.AddWithValue("@r32", If(grouptype, ""))
                cmd.Parameters.AddWithValue("@r33", If(printgruop, ""))
                cmd.Parameters.AddWithValue("@r34", txtidno.Text)
                cmd.Parameters.AddWithValue("@r35", DateTimePicker2.Text)
                cmd.Parameters.AddWithValue("@r36", txtnic.Text)
                cmd.Parameters.AddWithValue("@r37", DateTimePicker3dob.Text)
                cmd.Parameters.AddWithValue("@r38", homepage.lbltime.Text)
                cmd.Parameters.AddWithValue("@r39", txttokenno.Text)
                cmd.Parameters.AddWithValue("@r40", txtmanualregno.Text)
                cmd.Parameters.AddWithValue("@r41", Convert.ToString(DataGridView1username.Rows(i).Cells(10).Value))
                cmd.Parameters.AddWithValue("@r42", txtdiscountdrper.Text)
                cmd.Parameters.AddWithValue("@r43", txtdiscountdramt.Text)
                cmd.Parameters.AddWithValue("@r44", Convert.ToString(DataGridView1username.Rows(i).Cells(15).Value))
                ' Builds the bill number as booking year/bill no/reg no. With bill no 12 and reg
                ' no 5, this gives "yyyy/12/5" with the booking's four-digit year in front.
                cmd.Parameters.AddWithValue("@r45", DATETIMEPIKER1testbooking.Value.ToString("yyyy") & "/" & txtregmaxbillno.Text & "/" & cmbregno.Text)
                cmd.Parameters.AddWithValue("@r46", Me.txtrelativename.Text)
                cmd.Parameters.AddWithValue("@r47", txtyearmonthday.Text)
                cmd.Parameters.AddWithValue("@r48", Me.txtotherpay.Text)
                cmd.Parameters.AddWithValue("@r49", Me.cmbotherpaytype.Text)
                cmd.ExecuteNonQuery()
            Next
            ' The print view opens only after every row has been inserted into reporta.
            Me.AddOwnedForm(sampleprintview)
            sampleprintview.Show()
            ' Logs the reprint in userwork with the fixed values 'SAMPLE' and 'REPRINT' followed
            ' by eight positional values.
            cmd = New OleDb.OleDbCommand("insert into userwork values('SAMPLE','REPRINT',?,?,?,?,?,?,?,? )", cnt)
            cmd.Parameters.AddWithValue("@idno", txtidno.Text)
            cmd.Parameters.AddWithValue("@bookingdate", DATETIMEPIKER1testbooking.Text)
            cmd.Parameters.AddWithValue("@regno", cmbregno.Text)
            cmd.Parameters.AddWithValue("@patient", cmbpatient.Text)
            ' CDbl throws on an empty or non-numeric net amount. By that point, reporta is already
            ' filled and the print view is open.
            cmd.Parameters.AddWithValue("@netamt", CDbl(txtnetamt.Text))
            cmd.Parameters.AddWithValue("@username", homepage.Label2user.Text)
            cmd.Parameters.AddWithValue("@worktime", homepage.lbltime.Text)
            ' Today's date is stored as day/month/year text.
            cmd.Parameters.AddWithValue("@workdate", Now.Date.ToString("dd/MM/yyyy"))
            cmd.ExecuteNonQuery()
        End If


    End Sub

    Private Sub ComboBox1_KeyDown2(sender As Object, e As KeyEventArgs) Handles ComboBox1.KeyDown
        ' Enter replaces the bill with the package named in ComboBox1.
        If e.KeyCode = 13 Then

            ' The grid and the four total boxes are cleared, and the package charges are then
            ' added from zero.
            DataGridView1username.Rows.Clear()
            txttotalamt.Text = 0
            txtnetamt.Text = 0
            txtpaidamt.Text = 0
            txtcashpay.Text = 0
            ' Each service of the package becomes a bill row with 0 as its code, and its charge
            ' goes into both cell 3 and cell 4.
            cmd = New OleDb.OleDbCommand("select  servicename,charge from packageentry where treatmentname=?", cnt)
            cmd.Parameters.AddWithValue("@treatmentname", ComboBox1.Text)
            reader = cmd.ExecuteReader
            While (reader.Read())
                Me.DataGridView1username.Rows.Add("DEL", 0, reader(0), reader(1), reader(1), txtidno.Text, DATETIMEPIKER1testbooking.Text, cmbpatient.Text, cmbregno.Text, 0, "No Any", 0, 0, 0, txtregmaxbillno.Text)
                txttotalamt.Text = Val(txttotalamt.Text) + reader(1)
                txtnetamt.Text = Val(txtnetamt.Text) + reader(1)
                txtpaidamt.Text = Val(txtpaidamt.Text) + reader(1)
                txtcashpay.Text = Val(txtcashpay.Text) + reader(1)
                ' The day offset is read from cell 1 of the grid's current row, not from the
                ' reader. Package rows carry 0 there, so the date falls back to the booking date
                ' unless the current row is an earlier test row.
                Me.DateTimePicker2.Value = DATETIMEPIKER1testbooking.Value.AddDays(Val(DataGridView1username.CurrentRow.Cells(1).Value))
            End While
            reader.Close()
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged_2(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Ticking switches cash entry to the single received-amount box txttotalcashrec and shows
    ''' GroupBox10 in place of txtcashpay.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked = True Then
            Me.txttotalcashrec.Show()
            txtcashpay.Hide()
            Me.GroupBox10.Show()
        Else
            Me.txttotalcashrec.Hide()
            txtcashpay.Show()
            Me.GroupBox10.Hide()
        End If
        ' This loop runs on both tick and untick, so cell 4 is read-only while the box is ticked.
        For i As Integer = 0 To DataGridView1username.Rows.Count - 1
            If CheckBox7.Checked = True Then
                DataGridView1username.Rows(i).Cells(4).ReadOnly = True
            Else
                DataGridView1username.Rows(i).Cells(4).ReadOnly = False
            End If
        Next
    End Sub

    Private Sub txttotalcashrec_KeyDown(sender As Object, e As KeyEventArgs) Handles txttotalcashrec.KeyDown
        If e.KeyCode = 13 Then
            If CheckBox7.Checked = True Then
                ' The whole received amount is put on one row. With three rows and 900 received,
                ' the current row gets 900 and the other two get 0.
                For i As Integer = 0 To DataGridView1username.Rows.Count - 1

                    DataGridView1username.Rows(i).Cells(4).Value = 0
                Next
                If DataGridView1username.CurrentRow IsNot Nothing Then
                    DataGridView1username.CurrentRow.Cells(4).Value = txttotalcashrec.Text
                End If
            Else

            End If
        End If
    End Sub

    Private Sub txttotalcashrec_TextChanged(sender As Object, e As EventArgs) Handles txttotalcashrec.TextChanged
        ' Applies the same distribution on every change of the text and also mirrors the amount
        ' into txtcashpay. The Enter handler above repeats this step but does not copy the amount
        ' into txtcashpay.
        If CheckBox7.Checked = True Then
            For i As Integer = 0 To DataGridView1username.Rows.Count - 1

                DataGridView1username.Rows(i).Cells(4).Value = 0
            Next
            If DataGridView1username.CurrentRow IsNot Nothing Then
                DataGridView1username.CurrentRow.Cells(4).Value = txttotalcashrec.Text
            End If
            txtcashpay.Text = txttotalcashrec.Text
        Else

        End If
    End Sub

    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        ' GroupBox11 follows the state of CheckBox11.
        If CheckBox11.Checked = True Then
            GroupBox11.Show()
        Else
            GroupBox11.Hide()
        End If
    End Sub

    Private Sub ComboBox17_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox17.SelectedIndexChanged
        ' ComboBox17 picks the direction of the move. The source must be non-zero, or only a
        ' message is shown.
        If ComboBox17.Text = "ONLINE TO CASH" Then
            ' Val reads the text as a number, so "0.00" and empty text both count as zero.
            If Val(txtotherpay.Text) = 0 Then
                MsgBox("< Sorry No Formula Run >")
            Else
                ' The whole amount moves and is added to the target. With cash 500 and online 200,
                ' this direction gives cash 700 and online 0.
                txtcashpay.Text = Val(txtcashpay.Text) + Val(txtotherpay.Text)
                ' The source is set to 0 after its amount has been added to the target.
                txtotherpay.Text = 0
            End If
        End If

        If ComboBox17.Text = "CASH TO ONLINE" Then
            If Val(txtcashpay.Text) = 0 Then
                MsgBox("< Sorry No Formula Run >")
            Else
                ' With cash 500 and online 200, online becomes 700 and cash becomes 0.
                txtotherpay.Text = Val(txtotherpay.Text) + Val(txtcashpay.Text)
                txtcashpay.Text = 0
            End If
        End If
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            ' Saves the cash/other split of the bill with this id. CDbl throws on empty or
            ' non-numeric cash, other or id text, and the update does not run.
            cmd = New OleDb.OleDbCommand("update sampleentry set cashpay=?,otherpay=?,otherpaytype=? where idno=?", cnt)
            cmd.Parameters.AddWithValue("@cashpay", CDbl(Me.txtcashpay.Text))
            cmd.Parameters.AddWithValue("@otherpay", CDbl(txtotherpay.Text))
            cmd.Parameters.AddWithValue("@otherpaytype", cmbotherpaytype.Text)
            cmd.Parameters.AddWithValue("@idno", CDbl(txtidno.Text))
            cmd.ExecuteNonQuery()
        End If
    End Sub

    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        ' Focus moves to the doctor box only on tick.
        If CheckBox8.Checked = True Then
            cmbdoctor.Select()
        End If
    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked = True Then
            cmbregnoday.Enabled = True
            ' Lists registrations dated from homepage's DateTimePicker3to through its
            ' DATETIMEPIKER1today. .Date drops the time part, and column index 2 of the result is
            ' added to the list in regid order.
            cmd = New OleDb.OleDbCommand("select * from registration where regdate between ? and ? order by regid asc", cnt)
            cmd.Parameters.AddWithValue("@fromdate", homepage.DateTimePicker3to.Value.Date)
            cmd.Parameters.AddWithValue("@todate", homepage.DATETIMEPIKER1today.Value.Date)

            reader = cmd.ExecuteReader
            ' Items are cleared first, so ticking the box again lists each registration once.
            cmbregnoday.Items.Clear()
            While reader.Read
                cmbregnoday.Items.Add(reader(2))
            End While
            reader.Close()
        Else
            ' Unticking disables the box but keeps the items loaded last.
            cmbregnoday.Enabled = False
        End If


    End Sub

End Class
