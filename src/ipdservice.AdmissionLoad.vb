' Reloads one inpatient's service bill for editing, over the date range set in DateTimePicker2 and
' DateTimePicker3. Button9_Click resets totals and fields, then looks up the registration, its
' latest bill number and next sequence number, and checks for a discharge. If not discharged, it
' goes on to load the room booking, services, receipts and payments and works out the dues. Every
' query shares connection.cmd, connection.reader and connection.cnt, so each reader must be closed
' before the next command runs. The other handlers renumber service rows, prefill "Bed-Allow",
' reopen a money receipt for reprint and open package setup.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data.DataTable
Partial Public Class ipdservice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole load only for the "ipdservice_date_group" format; any other choice just shows
    ''' a message.
    ''' </summary>
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        If cmbformatname.Text = "ipdservice_date_group" Then
            Try
                ' Clears the grid, module totals and patient fields so nothing from a previous
                ' patient remains if a later query finds no rows; the manual reg no is set to a
                ' space rather than 0.
                DataGridView1ipd.Rows.Clear()
                txtamounttotal.Text = 0
                txtpay.Text = 0
                txtpayment.Text = 0
                txtdues.Text = 0
                regamt = 0
                roombookamt = 0
                sampleamt = 0
                ipdamt = 0
                recamtser = 0
                recamtmoney = 0
                recamttest = 0
                ipdreceamt = 0
                txtroomname.Text = 0
                txtbed.Text = 0
                txtname.Text = 0
                txtage.Text = 0
                txtgender.Text = 0
                txtaddress.Text = 0
                txtregno.Text = 0
                txtparentname.Text = 0
                txtpayment.Text = 0
                txtdoctorconsult.Text = 0
                txtmanualregno.Text = " "
                txtipdno.Text = 0
                ' Loads the registration for the id typed in cmbrednoedit; with several matches
                ' the last row read wins, and with none the fields keep the zeros set above.
                connection.cmd = New OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,manualregno,mob1,regdate,selectgroup from registration where regid=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@regid", cmbrednoedit.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    txtname.Text = connection.reader(0)
                    txtage.Text = connection.reader(1)
                    txtgender.Text = connection.reader(2)
                    txtaddress.Text = connection.reader(3)
                    txtregno.Text = connection.reader(4)
                    txtparentname.Text = connection.reader(5)
                    txtpayment.Text = connection.reader(6)
                    txtdoctorconsult.Text = connection.reader(7)
                    txtmanualregno.Text = connection.reader(8)
                    txtmobileno.Text = connection.reader(9)
                    DateTimePicker1.Text = connection.reader(10)
                    ' Overwrites the combo and the IPD number with regid as stored, so the later
                    ' queries use the stored id.
                    cmbrednoedit.Text = connection.reader(4)
                    txtipdno.Text = connection.reader(4)
                    Label9.Text = connection.reader(11)
                End While
                connection.reader.Close()
                Try
                    ' The highest regbillno for this regid is taken as the current bill; every
                    ' later query is keyed on it through txtregmaxbillno. If none exists the bill
                    ' shows 0 and a message appears, but loading continues.
                    connection.cmd = New OleDbCommand("select max(regbillno) from registration where regid=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@regid", txtipdno.Text)
                    connection.reader = connection.cmd.ExecuteReader
                    While connection.reader.Read
                        If IsDBNull(connection.reader(0)) = True Then
                            txtregmaxbillno.Text = 0
                            MsgBox("< Reg No Not Find Please Check Registration Edit >")
                        Else
                            txtregmaxbillno.Text = connection.reader(0)
                        End If
                    End While
                    connection.reader.Close()
                    ' Finds the highest ascno already used on this bill, or 0 when the bill has no
                    ' services yet.
                    connection.cmd = New OleDbCommand("select max(ascno) from ipdservice where regbillno=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@regbillno", txtregmaxbillno.Text)
                    connection.reader = connection.cmd.ExecuteReader
                    While connection.reader.Read
                        If IsDBNull(connection.reader(0)) = True Then
                            txtascno.Text = 0
                        Else
                            txtascno.Text = connection.reader(0)
                        End If
                    End While
                    connection.reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                Try
                    ' Unlocks editing and hides the discharged marker first, so a previously
                    ' loaded discharged patient does not leave the form locked.
                    CheckBox7.Checked = False
                    Label26.Hide()
                    Button5.Enabled = True
                    datetimepickerservicedt.Enabled = True
                    connection.cmd = New OleDbCommand("select regbillno from dischargebill where regbillno=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("@regbillno", txtregmaxbillno.Text)
                    connection.reader = connection.cmd.ExecuteReader
                    While connection.reader.Read
                        ' A dischargebill row for this bill locks service editing and leaves the
                        ' handler after closing the reader, so room, services and receipts are not
                        ' loaded for a discharged bill.
                        If connection.reader(0) = txtregmaxbillno.Text Then
                            Label26.Show()
                            Button5.Enabled = False
                            datetimepickerservicedt.Enabled = False
                            MsgBox(" <- Patient Discharge So Please Don't Edit Ipd Service' ->")
                            connection.reader.Close()
                            Exit Sub
                        Else
                            Label26.Hide()
                            Button5.Enabled = True
                            datetimepickerservicedt.Enabled = True
                        End If
                    End While
                    connection.reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' Reads admit date, room, room charge and entry time; with several bookings the
                ' last row read is kept.
                connection.cmd = New OleDbCommand("select dateadmitt,nameofroom,roomcharge,entrytime from roombooking where regbillno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@regbillno", txtregmaxbillno.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    txtadmitdate.Text = connection.reader(0)
                    txtroomname.Text = connection.reader(1)
                    txtbed.Text = connection.reader(2)
                    lbladmittime.Text = connection.reader(3)
                End While

                connection.reader.Close()
                ' The range is written into the SQL as #MM-dd-yyyy# date literals, while the bill
                ' number is a positional OleDb parameter. Rows are ordered by ascno, and each
                ' row's column 4 adds to ipdamt and column 13 adds to ipdreceamt.
                connection.cmd = New OleDbCommand("select * from ipdservice where regbillno=? and servicedate between #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# order by ascno asc ", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@regbillno", txtregmaxbillno.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    DataGridView1ipd.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(9), connection.reader(10), connection.reader(13), connection.reader(17), connection.reader(19))
                    ipdamt = ipdamt + connection.reader(4)
                    ipdreceamt = ipdreceamt + connection.reader(13)
                End While
                connection.reader.Close()
                ' Each "Bed-Allow" row is recharged by days from admission to the range end. For
                ' example, admitted 01-Mar and end date 05-Mar gives 4 days, so rate 500 in cell 2
                ' gives 2000 in cell 4. A same-day stay counts as 1 day.
                For j = 0 To DataGridView1ipd.Rows.Count - 1
                    If DataGridView1ipd.Rows(j).Cells(1).Value = "Bed-Allow" Then
                        ' txtadmitdate must hold a parseable date here; a failed parse falls to
                        ' the outer Catch and stops the rest of the load.
                        Dim date1 As DateTime = Convert.ToDateTime(txtadmitdate.Text)
                        Dim date2 As DateTime = Convert.ToDateTime(DateTimePicker3.Text)
                        Dim diffResult As TimeSpan = date2.Subtract(date1)
                        DataGridView1ipd.Rows(j).Cells(3).Value = Convert.ToInt32(diffResult.Days)
                        If DataGridView1ipd.Rows(j).Cells(3).Value = 0 Then
                            DataGridView1ipd.Rows(j).Cells(3).Value = 1
                            DataGridView1ipd.Rows(j).Cells(4).Value = Val(DataGridView1ipd.Rows(j).Cells(3).Value * DataGridView1ipd.Rows(j).Cells(2).Value)
                        Else
                            DataGridView1ipd.Rows(j).Cells(4).Value = Val(DataGridView1ipd.Rows(j).Cells(3).Value * DataGridView1ipd.Rows(j).Cells(2).Value)
                        End If
                        ' roombookamt collects only the recomputed bed charges.
                        roombookamt = roombookamt + Val(DataGridView1ipd.Rows(j).Cells(4).Value)
                    End If
                Next
                ' Scans every ipdservice row and shows Label27 as soon as any regnoipd equals this
                ' reg no; it stays hidden when none match.
                connection.cmd = New OleDbCommand("select regnoipd from ipdservice", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    If connection.reader(0) = txtregno.Text Then
                        Label27.Show()
                        Exit While
                    Else
                        Label27.Hide()
                    End If
                End While
                connection.reader.Close()
                ' Lists test receipts for the bill within the same date range, with a fifth column
                ' fixed at 0.
                DataGridView3testwise.Rows.Clear()
                connection.cmd = New OleDbCommand("select rt.servicename,rt.entryno,rt.receiptdate,rt.amount from receipttype rt where rt.regbillno=? and rt.receiptdate between #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@regbillno", txtregmaxbillno.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    DataGridView3testwise.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), 0)

                End While
                connection.reader.Close()

                ' The bill total is summed from grid column 4 after the bed charges are
                ' recomputed, so it can differ from ipdamt, which holds the stored amounts.
                txtamounttotal.Text = 0
                For i = 0 To DataGridView1ipd.Rows.Count - 1
                    txtamounttotal.Text = Val(txtamounttotal.Text) + Val(DataGridView1ipd.Rows(i).Cells(4).Value)
                Next


                ' OleDb binds "?" placeholders by position, so regno must be added before
                ' regbillno; only rows typed 'Receipt' are summed.
                connection.cmd = New OleDbCommand("select sum(balanceamt) from moneyreceiptamt where regno=? and regbillno=? and typeof='Receipt' and recdate between #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@regno", cmbrednoedit.Text)
                connection.cmd.Parameters.AddWithValue("@regbillno", txtregmaxbillno.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    If IsDBNull(connection.reader(0)) = True Then
                        ' A null sum means no receipts, so the amount paid is just the cash
                        ' received on service rows; otherwise both are added. For example,
                        ' receipts of 3000 plus 500 received on services gives 3500.
                        txtpay.Text = Decimal.Zero + ipdreceamt
                    Else
                        txtpay.Text = connection.reader(0) + ipdreceamt
                    End If
                End While
                connection.reader.Close()

                DataGridView4.Rows.Clear()
                ' Payment history shows every receipt type in the range, not only 'Receipt', so
                ' its rows may not add up to txtpay.
                connection.cmd = New OleDbCommand("select recno,recdate,balanceamt,type,remarks,bankname,ddchcardno from moneyreceiptamt where regno=?  and regbillno=? and recdate between #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@regno", cmbrednoedit.Text)
                connection.cmd.Parameters.AddWithValue("@regbillno", txtregmaxbillno.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    DataGridView4.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6))
                End While
                connection.reader.Close()
                ' Cash received on service rows is added as extra history lines labelled with the
                ' IPD number; these amounts already count in txtpay through ipdreceamt.
                connection.cmd = New OleDbCommand("select ipdno,servicedate,receiveamt from ipdservice where regbillno=? and receiveamt>0 and servicedate between #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@regbillno", txtregmaxbillno.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    DataGridView4.Rows.Add("IPD NO-" & connection.reader(0), connection.reader(1), connection.reader(2), "CASH ADJ NO-" & connection.reader(0), 0, 0, 0)
                End While
                connection.reader.Close()
                ' Dues are the total minus the amount paid and can go negative. For example, a
                ' total of 5000 and 3500 paid gives 1500.
                txtdues.Text = Val(txtamounttotal.Text) - Val(txtpay.Text)

                ' Shows the last ayushmanopdno found for this reg no and bill, or 0 when there is
                ' none.
                txtayshmanopdno.Text = 0
                connection.cmd = New OleDbCommand("select ayushmanopdno from ipdservice where regnoipd=? and regbillno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@regnoipd", cmbrednoedit.Text)
                connection.cmd.Parameters.AddWithValue("@regbillno", txtregmaxbillno.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    txtayshmanopdno.Text = connection.reader(0)
                End While

                connection.reader.Close()


                ' A negative balance is labelled as advance. For example, 5000 billed and 6000
                ' paid gives -1000 under "Adv Amt".
                If Val(txtamounttotal.Text) < Val(txtpay.Text) Then
                    Label31.Text = "Adv Amt"
                Else
                    Label31.Text = "Dues Amt"
                End If


                ' Cell 7 holds service dates as read; parsing each into a Date lets the dd/MM/yyyy
                ' format apply. A value that does not parse throws into the outer Catch.
                DataGridView1ipd.Columns(7).DefaultCellStyle.Format = "dd/MM/yyyy"
                For i = 0 To DataGridView1ipd.Rows.Count - 1
                    Dim myValue As String = DataGridView1ipd.Rows(i).Cells(7).Value
                    Dim myDate As Date = DateTime.Parse(myValue)
                    DataGridView1ipd.Rows(i).Cells(7).Value = myDate

                Next

                ' Sorts after all values are set, so later indexes by row position follow this
                ' sorted order.
                DataGridView1ipd.Sort(Column6, System.ComponentModel.ListSortDirection.Ascending)
            Catch ex As Exception
                ' Closes any reader left open by the failed step, so later commands on the shared
                ' connection can execute.
                If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox("<-- Plaese Select Correct Format name -->")
        End If

    End Sub

    ''' <summary>
    ''' On Enter, "Y" prefills the service name with "Bed-Allow", which is the name Button9_Click
    ''' recharges by days stayed. Either way focus moves to the service combo.
    ''' </summary>
    Private Sub cmbautoincrease_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbautoincrease.KeyDown
        If e.KeyCode = Keys.Return Then
            If cmbautoincrease.Text = "Y" Then
                cmbdoctorcons.Text = "Bed-Allow"
                cmbdoctorcons.Select()
            Else
                cmbdoctorcons.Select()
            End If
        Else

        End If
    End Sub

    Private Sub cmbautoincrease_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbautoincrease.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Any cell click in the payment grid shows the receipt update button.
    ''' </summary>
    Private Sub DataGridView4_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4.CellClick
        btnreceiptupdate.Show()
    End Sub
    Private Sub DataGridView4_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4.CellContentClick

    End Sub


    ''' <summary>
    ''' F4 opens moneyreceipt as an owned form in re-print mode, with entry, date, reg no and grid
    ''' disabled. The selected row's first cell is added to and chosen in the receipt number list.
    ''' </summary>
    Private Sub DataGridView4_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView4.KeyDown
        If e.KeyCode = Keys.F4 Then
            moneyreceipt.cmbname.Enabled = True
            moneyreceipt.DateTimePicker1recdate.Select()
            AddOwnedForm(moneyreceipt)
            moneyreceipt.Show()
            moneyreceipt.Label3vou.Text = "RECEIPT"
            moneyreceipt.txtprinttype.Text = "RE-PRINT"
            moneyreceipt.receiptentry.Enabled = False
            moneyreceipt.Button2.Enabled = True
            moneyreceipt.DateTimePicker1recdate.Enabled = False
            moneyreceipt.cmbregno.Enabled = False
            moneyreceipt.TextBox1.Enabled = False
            moneyreceipt.RadioButton1.Checked = True
            moneyreceipt.DataGridView1.Enabled = False
            moneyreceipt.DateTimePicker1recdate.Select()
            moneyreceipt.txtrecno.Items.Add(DataGridView4.CurrentRow.Cells(0).Value)
            moneyreceipt.txtrecno.Text = DataGridView4.CurrentRow.Cells(0).Value()

        End If

    End Sub

    ''' <summary>
    ''' After confirmation, each grid row's cell 12 is written back as ascno, matching on service
    ''' name, bill number and that row's service date.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As System.EventArgs) Handles Button10.Click
        If MsgBox("DO YOU WANT TO UPDATE GROUP REG NO:-" + cmbrednoedit.Text, vbYesNo + vbInformation) = vbYes Then
            For rowIndex As Integer = 0 To DataGridView1ipd.Rows.Count - 1
                ' The date goes through the picker, so the cell text is parsed into a Date before
                ' it is formatted into the SQL.
                datetimepickerservicedt.Text = DataGridView1ipd.Rows(rowIndex).Cells(7).Value
                ' Both range ends are the same day, so only services on that date match. Every row
                ' sharing that name and date on the bill gets the same ascno.
                connection.cmd = New OleDbCommand("update ipdservice set ascno=? where servicename=? and servicedate between #" & datetimepickerservicedt.Value.ToString("MM-dd-yyyy") & "# and #" & datetimepickerservicedt.Value.ToString("MM-dd-yyyy") & "# and regbillno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@ascno", Convert.ToString(DataGridView1ipd.Rows(rowIndex).Cells(12).Value))
                connection.cmd.Parameters.AddWithValue("@servicename", Convert.ToString(DataGridView1ipd.Rows(rowIndex).Cells(0).Value))
                connection.cmd.Parameters.AddWithValue("@regbillno", txtregmaxbillno.Text)
                connection.cmd.ExecuteNonQuery()
            Next
            ' ipdserviceedit runs only after all rows are updated.
            Call ipdserviceedit()
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("https://www.youtube.com/watch?v=xZsxhDLf49c")
    End Sub

    ''' <summary>
    ''' F3 opens the package setup form as a form owned by this one.
    ''' </summary>
    Private Sub cmbselectpackagename_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbselectpackagename.KeyDown
        If e.KeyCode = Keys.F3 Then
            AddOwnedForm(packagesetupentry)
            packagesetupentry.Show()
        End If
    End Sub
End Class
