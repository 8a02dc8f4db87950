' Handles the save and delete side of a form that builds an inpatient service quotation, keeping
' the database table ipdbillquatation, the grid DataGridView1ipd and the running amount, tax, paid
' and dues totals in step. Button5_Click saves one service line, adds it to the grid and updates
' the totals. The grid's remove cell and btndelete undo this for one line or for the whole bill.
' Each action also writes a row to userwork. All the queries share the form's cmd, reader and cnt
' members, so each reader is closed before the next command runs on the connection.
Imports System.Data.OleDb
Partial Public Class ipdservicequatation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the line typed in the entry fields, then optionally registers the patient (CheckBox7),
    ''' then clears the fields for the next line.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Blank numeric fields get defaults so Val and the totals work on numbers; quantity
        ' defaults to 1 rather than 0.
        If txtrecamt.Text = "" Then
            txtrecamt.Text = "0"
        End If
        If txtcharge.Text = "" Then
            txtcharge.Text = "0"
        End If
        If txtamount.Text = "" Then
            txtamount.Text = "0"
        End If
        If txtqty.Text = "" Then
            txtqty.Text = "1"
        End If
        Dim lineSaved As Boolean = False
        Try
            ' The service group is looked up in four tables in turn: diagnostics, tests, rooms,
            ' then products. Each match overwrites txtservicegroup, so the last table that knows
            ' the name wins. A database null gives "-". If no table matches, the group keeps
            ' whatever text it had before.
            cmd = New OleDbCommand("select diagnosticgroup from diagnosticname where diagnosticname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txtservicegroup.Text = "-"
                Else
                    txtservicegroup.Text = reader.Item(0)
                End If
            End While
            reader.Close()

            cmd = New OleDbCommand("select nameofchech from testname where testname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txtservicegroup.Text = "-"
                Else
                    txtservicegroup.Text = reader.Item(0)
                End If
            End While
            reader.Close()

            cmd = New OleDbCommand("select roomremarks from roomname where roomname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txtservicegroup.Text = "-"
                Else
                    txtservicegroup.Text = reader.Item(0)
                End If
            End While
            reader.Close()

            cmd = New OleDbCommand("select groupname from productname where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    txtservicegroup.Text = "-"
                Else
                    txtservicegroup.Text = reader.Item(0)
                End If
            End While
            reader.Close()

            ' Tax is the percentage of the line amount, e.g. amount 500 at 5 percent gives 500 * 5
            ' / 100 = 25.
            txttaxamt.Text = Val((txtamount.Text)) * Val((txttaxper.Text)) / 100

            ' OleDb binds "?" parameters by position, so the AddWithValue calls below must stay in
            ' the same order as the placeholders. The literal 'delete', the two date texts and the
            ' 0 fill fixed columns between them.
            cmd = New OleDbCommand("insert into ipdbillquatation values(?, ?, ?, ?, ?, 'delete',?, '" & datetimepickerservicedt.Text & "','" & DateTimePicker1.Text & "',?,?,?," & 0 & ",?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text)
            cmd.Parameters.AddWithValue("?", cmbdoctorcons.Text)
            cmd.Parameters.AddWithValue("?", Val(txtcharge.Text))
            cmd.Parameters.AddWithValue("?", Val(txtqty.Text))
            cmd.Parameters.AddWithValue("?", Val(txtamount.Text))
            cmd.Parameters.AddWithValue("?", Val(txtipdno.Text))
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
            cmd.Parameters.AddWithValue("?", txtroomname.Text)
            cmd.Parameters.AddWithValue("?", Val(txtrecamt.Text))
            cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
            cmd.Parameters.AddWithValue("?", homepage.lbltime.Text)
            cmd.Parameters.AddWithValue("?", txtayshmanopdno.Text)
            cmd.Parameters.AddWithValue("?", txtservicegroup.Text)
            cmd.Parameters.AddWithValue("?", Val(txtregmaxbillno.Text))
            ' The stored line number is one past txtascno, and the grid row gets the same value.
            ' The delete handler uses it to find this exact row.
            cmd.Parameters.AddWithValue("?", Val((txtascno.Text)) + 1)
            cmd.Parameters.AddWithValue("?", Val(txttaxper.Text))
            cmd.Parameters.AddWithValue("?", Val(txttaxamt.Text))
            cmd.ExecuteNonQuery()
            lineSaved = True

            ' The grid row is added only after the insert succeeds, so a failed insert leaves no
            ' row behind.
            With DataGridView1ipd.Rows
                ' Grid columns by index: 0 service, 1 doctor, 2 charge, 3 qty, 4 amount, 5 the
                ' "Delete" cell, 6 IPD no, 7 service date, 8 name, 9 reg no, 10 received, 11
                ' group, 12 line number, 13 tax percent, 14 tax amount. The other handlers read
                ' cells by these indexes.
                .Add(cmbservicename.Text, cmbdoctorcons.Text, txtcharge.Text, txtqty.Text, txtamount.Text, "Delete", txtipdno.Text, datetimepickerservicedt.Text, txtname.Text, txtregno.Text, txtrecamt.Text, txtservicegroup.Text, Val((txtascno.Text)) + 1, (txttaxper.Text), (txttaxamt.Text))
            End With

            ' Advancing the counter after the row is added gives the next saved line the following
            ' number.
            txtascno.Text = Val((txtascno.Text)) + 1

            txtamounttotal.Text = Val((txtamounttotal.Text)) + Val((txtamount.Text))

            txttotaltaxamt.Text = Val((txttotaltaxamt.Text)) + Val((txttaxamt.Text))

            txtpay.Text = Val((txtpay.Text)) + Val((txtrecamt.Text))
            ' Dues are total minus paid, e.g. total 1000 and paid 300 give 700. A negative result
            ' means an advance.
            txtdues.Text = Val((txtamounttotal.Text)) - Val((txtpay.Text))

            ' Audit row for the new line. The description joins the service and patient name, and
            ' it records the running paid total, not the line amount.
            cmd = New OleDbCommand("insert into userwork values('IPD QUA','NEW',?,'" & datetimepickerservicedt.Text & "',?,?,?,?,?,'" & Now.Date.ToString("dd/MM/yyyy") & "' )", cnt)
            cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            cmd.Parameters.AddWithValue("?", cmbservicename.Text & "-" & txtname.Text)
            cmd.Parameters.AddWithValue("?", Val(txtpay.Text))
            cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
            cmd.Parameters.AddWithValue("?", homepage.lbltime.Text)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
            ' A failure before the line insert finishes stops here and the fields keep their
            ' values for another try. A failure after the insert only shows the message, and the
            ' registration and reset steps still run.
            If Not lineSaved Then Exit Sub
        End Try

        If CheckBox7.Checked = True Then
            Try
                Dim nextregid As Integer = 0
                cmd = New OleDbCommand("select * from registration where regid=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
                reader = cmd.ExecuteReader
                ' A patient whose registration number is already present is left as is. Only a
                ' missing one gets a registration row, built from the form's fields plus fixed
                ' placeholder texts and zeros.
                If reader.HasRows = True Then

                Else
                    reader.Close()
                    cmd = New OleDbCommand("select max(regid)+1 from registration", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        If IsDBNull(reader.Item(0)) Then
                            nextregid = 1
                        Else
                            nextregid = reader.Item(0)
                        End If
                    End While
                    reader.Close()

                    ' Both date values use DateTimePicker1 in dd-MMM-yyyy form. The registration
                    ' id written is txtregno's value.
                    cmd = New OleDbCommand("insert into registration values('NEW','" & DateTimePicker1.Value.ToString("dd-MMM-yyyy") & "',?,?,'GENERAL',?,'NO ANY','NO ANY',?,'Address','City','Bihar',?,'Mob2','occupation','" & DateTimePicker1.Value.ToString("dd-MMM-yyyy") & "',?,?," & 0 & "," & 0 & ",'remarks'," & 0 & ",'refroomno','cmbdiagnosis',?,'cmbpatienttype','txtbarcode',?,'maritalstatus' )", cnt)
                    cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
                    cmd.Parameters.AddWithValue("?", cmbdoctorcons.Text)
                    cmd.Parameters.AddWithValue("?", txtname.Text)
                    cmd.Parameters.AddWithValue("?", txtaddress.Text)
                    cmd.Parameters.AddWithValue("?", txtmobileno.Text)
                    cmd.Parameters.AddWithValue("?", Val(txtage.Text))
                    cmd.Parameters.AddWithValue("?", txtgender.Text)
                    cmd.Parameters.AddWithValue("?", txtdoctorconsult.Text)
                    cmd.Parameters.AddWithValue("?", Val(txtipdno.Text))
                    cmd.ExecuteNonQuery()
                End If
                reader.Close()

                cmd = New OleDbCommand("insert into userwork values('IPD','NEW',?,'" & datetimepickerservicedt.Text & "',?,?,?,?,?,'" & Now.Date.ToString("dd/MM/yyyy") & "' )", cnt)
                cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", Val(txtpay.Text))
                cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                cmd.Parameters.AddWithValue("?", homepage.lbltime.Text)
                cmd.ExecuteNonQuery()

                ' Every ipdservice row for this registration and bill number gets the IPD number
                ' from the form.
                cmd = New OleDbCommand("update ipdservice set ipdno=? where regnoipd=? and regbillno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtipdno.Text))
                cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
                cmd.Parameters.AddWithValue("?", Val(txtregmaxbillno.Text))
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        ' The label reads "Adv Amt" only when the paid total exceeds the bill total, e.g. total
        ' 800 and paid 1000. Equal totals show "Dues Amt".
        If Val(txtamounttotal.Text) < Val(txtpay.Text) Then
            Label31.Text = "Adv Amt"
        Else
            Label31.Text = "Dues Amt"
        End If
        ' Quantity, tax percent, the service date and the totals are not reset, so they carry over
        ' to the next line. Focus goes back to the service date.
        cmbservicename.Text = " "
        cmbdoctorcons.Text = ""
        txtcharge.Text = 0
        txtamount.Text = 0
        txtrecamt.Text = 0
        TextBox2.Text = ""
        txtservicename.Text = ""
        txtservicegroup.Text = ""

        datetimepickerservicedt.Select()
    End Sub
    Private Sub Button5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button5.KeyDown
        ' Enter on the save button is turned into Tab, so focus moves on to the next control.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    Private Sub DataGridView1ipd_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1ipd.CellClick
        ' Clicking a row shows that line's service group from column 11.
        txtservicegroup.Text = DataGridView1ipd.CurrentRow.Cells(11).Value
    End Sub
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1ipd.CellContentClick
        ' Acts only when the selected cell is the "Delete" column (5).
        If DataGridView1ipd.CurrentRow.Cells(5).Selected = True Then
            If MsgBox("DO YOU WANT TO REMOVE : " & DataGridView1ipd.CurrentRow.Cells(0).Value & " ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' DateTimePicker1 is borrowed to parse the row's service date text, then formatted
                ' as MM-dd-yyyy inside # delimiters for the Jet/Access date literal. Its bill date
                ' is put back right after the delete.
                Dim billdate As Date = DateTimePicker1.Value
                DateTimePicker1.Text = DataGridView1ipd.CurrentRow.Cells(7).Value
                ' The stored line with this service date, patient, bill number, service name and
                ' line number (cell 12) is deleted, so of two identical services on one day only
                ' the clicked one goes.
                cmd = New OleDbCommand("delete from ipdbillquatation where servicedate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and regnoipd=? and regbillno=? and servicename=? and ascno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(Convert.ToString(DataGridView1ipd.CurrentRow.Cells(9).Value)))
                cmd.Parameters.AddWithValue("?", Val(txtregmaxbillno.Text))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.CurrentRow.Cells(0).Value))
                cmd.Parameters.AddWithValue("?", Val(Convert.ToString(DataGridView1ipd.CurrentRow.Cells(12).Value)))
                cmd.ExecuteNonQuery()
                DateTimePicker1.Value = billdate

                ' The amount, the tax and the received amount of the removed line come off the running
                ' totals before dues are worked out again.
                txtamounttotal.Text = Val((txtamounttotal.Text)) - DataGridView1ipd.CurrentRow.Cells(4).Value
                txttotaltaxamt.Text = Val((txttotaltaxamt.Text)) - Val(Convert.ToString(DataGridView1ipd.CurrentRow.Cells(14).Value))
                txtpay.Text = Val((txtpay.Text)) - Val((DataGridView1ipd.CurrentRow.Cells(10).Value))
                txtdues.Text = Val((txtamounttotal.Text)) - Val((txtpay.Text))
                ' The removed line's values are copied back into the entry fields, so it can be
                ' corrected and saved again with Button5. A re-saved line takes the next line
                ' number from txtascno.
                cmbservicename.Text = DataGridView1ipd.CurrentRow.Cells(0).Value
                cmbdoctorcons.Text = DataGridView1ipd.CurrentRow.Cells(1).Value
                txtcharge.Text = DataGridView1ipd.CurrentRow.Cells(2).Value
                txtqty.Text = DataGridView1ipd.CurrentRow.Cells(3).Value
                txtamount.Text = DataGridView1ipd.CurrentRow.Cells(4).Value

                datetimepickerservicedt.Text = DataGridView1ipd.CurrentRow.Cells(7).Value

                txtrecamt.Text = DataGridView1ipd.CurrentRow.Cells(10).Value

                ' Audit row for the removed line, logging that line's amount from cell 4.
                cmd = New OleDbCommand("insert into userwork values('IPD','DELETE-SERVICE',?,'" & datetimepickerservicedt.Text & "',?,?,?,?,?,'" & Now.Date.ToString("dd/MM/yyyy") & "' )", cnt)
                cmd.Parameters.AddWithValue("?", txtipdno.Text)
                cmd.Parameters.AddWithValue("?", txtregno.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1ipd.CurrentRow.Cells(0).Value) & "-" & txtname.Text)
                cmd.Parameters.AddWithValue("?", Val(Convert.ToString(DataGridView1ipd.CurrentRow.Cells(4).Value)))
                cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                cmd.Parameters.AddWithValue("?", homepage.lbltime.Text)
                cmd.ExecuteNonQuery()

                ' The row is removed last because every step above reads its cells through
                ' CurrentRow.
                DataGridView1ipd.Rows.Remove(DataGridView1ipd.CurrentRow)

                cmbservicename.Select()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Deletes every stored line with the current bill number, logs it, then empties the grid and
    ''' totals. txtascno is left unchanged, so later lines keep counting on.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles btndelete.Click
        If MsgBox("DO YOU WANT TO DELETE : " & txtipdno.Text & " ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' Only the bill number limits this delete, so it removes all lines of that bill
            ' whatever their date or service.
            cmd = New OleDbCommand("delete from ipdbillquatation where regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(txtregmaxbillno.Text))
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("insert into userwork values('IPD QUA','DELETE',?,'" & datetimepickerservicedt.Text & "',?,?,?,?,?,'" & Now.Date.ToString("dd/MM/yyyy") & "' )", cnt)
            cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", Val(txtpay.Text))
            cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
            cmd.Parameters.AddWithValue("?", homepage.lbltime.Text)
            cmd.ExecuteNonQuery()
            ' The amount, tax, paid and dues totals are cleared here.
            txtamounttotal.Text = 0
            txttotaltaxamt.Text = 0
            txtpay.Text = 0
            txtdues.Text = 0
            DataGridView1ipd.Rows.Clear()
        End If
    End Sub
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' CheckBox1 shows or hides the GroupBox2 panel that holds DataGridView2.
        If CheckBox1.Checked = True Then
            GroupBox2.Show()
        Else
            GroupBox2.Hide()
        End If
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Unchecking already hides the panel through CheckedChanged. The explicit Hide also covers
        ' the case where the box was already unchecked.
        CheckBox1.Checked = False
        GroupBox2.Hide()
    End Sub

    Private Sub ComboBox1_KeyPress(sender As Object, e As KeyPressEventArgs)
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub
    Private Sub ComboBox1_TextChanged(sender As Object, e As EventArgs)
    End Sub
    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub
    Private Sub ComboBox2_TextChanged(sender As Object, e As EventArgs)
    End Sub
    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
    End Sub
    Private Sub DataGridView2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2.KeyDown
        ' Enter copies the first cell of the current row into cmbregno, closes the panel and
        ' returns focus to cmbregno.
        If e.KeyCode = Keys.Enter Then
            cmbregno.Text = DataGridView2.CurrentRow.Cells(0).Value
            CheckBox1.Checked = False
            GroupBox2.Hide()
            cmbregno.Select()
        Else

        End If
    End Sub
    Private Sub txtamount_KeyDown(sender As Object, e As KeyEventArgs) Handles txtamount.KeyDown
        ' Enter in the amount field moves straight to the received amount.
        If e.KeyCode = Keys.Enter Then
            txtrecamt.Select()
        Else
        End If
    End Sub
    Private Sub txtamount_TextChanged(sender As Object, e As EventArgs) Handles txtamount.TextChanged
    End Sub
    ''' <summary>
    ''' With CheckBox9 checked, the service name list is rebuilt from the same four tables
    ''' Button5_Click searches, filtered by the chosen group. Items come in table order:
    ''' diagnostics, tests, rooms, products.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        If CheckBox9.Checked = True Then
            Try
                cmbservicename.Items.Clear()
                ' Only this first query uses distinct. A name found in more than one table, or
                ' repeated in the later tables, appears more than once in the list.
                cmd = New OleDbCommand("select distinct diagnosticname from diagnosticname where diagnosticgroup=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox3.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmbservicename.Items.Add(reader.Item(0))
                End While
                reader.Close()


                ' These select * queries take column 1 as the name, so they depend on the table's
                ' column order.
                cmd = New OleDbCommand("select * from testname where testgroup=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox3.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmbservicename.Items.Add(reader.Item(1))
                End While
                reader.Close()

                cmd = New OleDbCommand("select * from roomname where roomremarks=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox3.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmbservicename.Items.Add(reader.Item(1))
                End While
                reader.Close()

                cmd = New OleDbCommand("select productname from productname where groupname=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox3.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmbservicename.Items.Add(reader.Item(0))
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub DataGridView1ipd_CursorChanged(sender As Object, e As EventArgs) Handles DataGridView1ipd.CursorChanged
    End Sub
End Class
