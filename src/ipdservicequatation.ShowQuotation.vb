' Loads one patient's in-patient service statement for a chosen date range into this form, and
' handles two keyboard shortcuts. Button9 first resets the fields and running sums, then reads the
' registration, the latest bill number and its discharge status. It goes on to fill the service
' grid, the receipt grids and the total, paid and dues figures. Every step reuses the form-level
' cmd, reader and cnt, so each reader is closed before the next command runs. Enter on
' cmbautoincrease prefills "Bed-Allow", and F4 on DataGridView4 opens moneyreceipt to reprint the
' selected receipt.
Imports System.Data
Imports System.Data.OleDb
Partial Public Class ipdservicequatation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form-level running sums, all set back to zero at the start of each Button9 load so that
    ''' repeated loads do not add up.
    ''' </summary>
    Dim regamt As Decimal
    ''' <summary>
    ''' Adds up the stored amount (field 4) of every ipdservice row in the range. It holds the
    ''' values as read, before the Bed-Allow rows are recomputed.
    ''' </summary>
    Dim ipdamt As Decimal
    ''' <summary>
    ''' Adds up the recomputed amounts of the Bed-Allow rows only.
    ''' </summary>
    Dim roombookamt As Decimal
    Dim sampleamt As Decimal
    Dim recamttest As Decimal
    Dim recamtmoney As Decimal
    Dim recamtser As Decimal
    ''' <summary>
    ''' Adds up receiveamt (field 13) of the service rows. This is cash taken on the service entries
    ''' themselves, and it is added into txtpay later.
    ''' </summary>
    Dim ipdreceamt As Decimal

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        If cmbformatname.Text = "ipdservice_date_group" Then
            Try
                DataGridView1ipd.Rows.Clear()
                ' Zero placeholders so that a failed or empty lookup never leaves figures from the
                ' previous patient on screen.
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
                txtipdno.Text = 0
                txtparentname.Text = 0
                txtpayment.Text = 0

                txtdoctorconsult.Text = 0
                txtmanualregno.Text = " "

                ' Val turns a non-numeric registration number into 0, which matches no row, so the
                ' fields keep their placeholders. If several rows match, the last one read wins.
                cmd = New OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,manualregno,mob1,regdate,selectgroup from registration where regid=?", cnt)
                cmd.Parameters.AddWithValue("@regid", Val(cmbrednoedit.Text))
                reader = cmd.ExecuteReader
                While reader.Read

                    txtname.Text = reader(0)
                    txtage.Text = reader(1)
                    txtgender.Text = reader(2)
                    txtaddress.Text = reader(3)
                    txtregno.Text = reader(4)
                    txtparentname.Text = reader(5)
                    txtpayment.Text = reader(6)
                    txtdoctorconsult.Text = reader(7)
                    txtmanualregno.Text = reader(8)
                    txtmobileno.Text = reader(9)
                    DateTimePicker1.Text = reader(10)
                    ' Both boxes are set to regid. txtipdno is then the key used for the
                    ' bill-number lookup below.
                    cmbrednoedit.Text = reader(4)
                    txtipdno.Text = reader(4)
                    Label9.Text = reader(11)


                End While
                reader.Close()
                Try
                    ' An aggregate query always returns one row, so a registration without bills
                    ' gives a DBNull here. The bill number then becomes 0, and every later
                    ' bill-based query finds nothing.
                    cmd = New OleDbCommand("select max(regbillno) from registration where regid=?", cnt)
                    cmd.Parameters.AddWithValue("@regid", Val(txtipdno.Text))
                    reader = cmd.ExecuteReader
                    While reader.Read

                        If IsDBNull(reader(0)) Then
                            txtregmaxbillno.Text = 0
                            MsgBox("< Reg No Not Find Please Check Registration Edit >")
                        Else
                            txtregmaxbillno.Text = reader(0)

                        End If
                    End While
                    reader.Close()
                    ' Highest service sequence number recorded on this bill, or 0 when the bill
                    ' has no services yet.
                    cmd = New OleDbCommand("select max(ascno) from ipdservice where regbillno=?", cnt)
                    cmd.Parameters.AddWithValue("@regbillno", Val(txtregmaxbillno.Text))
                    reader = cmd.ExecuteReader
                    While reader.Read

                        If IsDBNull(reader(0)) Then
                            txtascno.Text = 0
                        Else
                            txtascno.Text = reader(0)
                        End If
                    End While
                    reader.Close()


                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                Try

                    CheckBox7.Checked = False
                    Button5.Enabled = True
                    datetimepickerservicedt.Enabled = True
                    ' Any dischargebill row for this bill counts as discharged. That disables
                    ' editing and leaves the whole load through Return, so the grids stay cleared.
                    cmd = New OleDbCommand("select regbillno from dischargebill where regbillno=?", cnt)
                    cmd.Parameters.AddWithValue("@regbillno", Val(txtregmaxbillno.Text))
                    reader = cmd.ExecuteReader
                    While reader.Read

                        If reader(0) = txtregmaxbillno.Text Then
                            Button5.Enabled = False
                            datetimepickerservicedt.Enabled = False
                            MsgBox(" <- Patient Discharge So Please Don't Edit Ipd Service' ->")
                            reader.Close()
                            Return
                        Else
                            Button5.Enabled = True
                            datetimepickerservicedt.Enabled = True
                        End If
                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                ' If several bookings exist, the last row read supplies the admission date, room
                ' and charge. txtbed receives the room charge.
                cmd = New OleDbCommand("select dateadmitt,nameofroom,roomcharge,entrytime from roombooking where regbillno=?", cnt)
                cmd.Parameters.AddWithValue("@regbillno", Val(txtregmaxbillno.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    txtadmitdate.Text = reader(0)
                    txtroomname.Text = reader(1)
                    txtbed.Text = reader(2)
                    lbladmittime.Text = reader(3)
                End While
                reader.Close()

                ' Dates are written into the query as #MM-dd-yyyy# literals, and BETWEEN includes
                ' both end dates. Fields 0–7, 9, 10, 13, 17 and 19 fill grid columns 0–12 in
                ' order. Column 4 is therefore the amount and column 7 the service date.
                cmd = New OleDbCommand("select * from ipdservice where regbillno=? and servicedate between #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "# order by ascno asc ", cnt)
                cmd.Parameters.AddWithValue("@regbillno", Val(txtregmaxbillno.Text))
                reader = cmd.ExecuteReader
                While reader.Read

                    DataGridView1ipd.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(9), reader(10), reader(13), reader(17), reader(19))
                    ipdamt = ipdamt + reader(4)
                    ipdreceamt = ipdreceamt + reader(13)
                End While
                reader.Close()

                ' Each Bed-Allow row is re-priced by whole days from admission to the range end
                ' date. For example, admission on the 5th and an end date of the 8th give 3 days,
                ' so a rate of 500 in column 2 makes 1500.
                For i As Integer = 0 To DataGridView1ipd.Rows.Count - 1
                    If DataGridView1ipd.Rows(i).Cells(1).Value = "Bed-Allow" Then
                        Dim date0 As DateTime = Convert.ToDateTime(txtadmitdate.Text)
                        Dim date2 As DateTime = Convert.ToDateTime(DateTimePicker3.Text)
                        Dim ts As TimeSpan = date2.Subtract(date0)
                        DataGridView1ipd.Rows(i).Cells(3).Value = Convert.ToInt32(ts.Days)

                        ' A same-day stay yields 0 days, which is raised to 1 so that one day is
                        ' still charged.
                        If DataGridView1ipd.Rows(i).Cells(3).Value = 0 Then
                            DataGridView1ipd.Rows(i).Cells(3).Value = 1
                            DataGridView1ipd.Rows(i).Cells(4).Value = Val(DataGridView1ipd.Rows(i).Cells(3).Value * DataGridView1ipd.Rows(i).Cells(2).Value)

                        Else
                            DataGridView1ipd.Rows(i).Cells(4).Value = Val(DataGridView1ipd.Rows(i).Cells(3).Value * DataGridView1ipd.Rows(i).Cells(2).Value)

                        End If
                        roombookamt = roombookamt + Val(DataGridView1ipd.Rows(i).Cells(4).Value)

                    End If

                Next


                cmd = New OleDbCommand("select regnoipd from ipdservice", cnt)
                reader = cmd.ExecuteReader
                While reader.Read


                    ' The label is shown at the first row that matches, and hidden when none
                    ' does.
                    If reader(0) = txtregno.Text Then
                        Label27.Show()
                        Exit While
                    Else
                        Label27.Hide()
                    End If
                End While
                reader.Close()
                DataGridView3testwise.Rows.Clear()
                ' Receipts booked per service within the range. The fifth column always starts at
                ' 0.
                cmd = New OleDbCommand("select rt.servicename,rt.entryno,rt.receiptdate,rt.amount from receipttype rt where rt.regbillno=? and rt.receiptdate between #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("@regbillno", Val(txtregmaxbillno.Text))
                reader = cmd.ExecuteReader
                While reader.Read

                    DataGridView3testwise.Rows.Add(reader(0), reader(1), reader(2), reader(3), 0)

                End While
                reader.Close()
                txtamounttotal.Text = 0
                ' The total is summed from the grid after the Bed-Allow recomputation, so it
                ' reflects the day-based charges rather than ipdamt.
                For i As Integer = 0 To DataGridView1ipd.Rows.Count - 1

                    txtamounttotal.Text = Val(txtamounttotal.Text) + Val(DataGridView1ipd.Rows(i).Cells(4).Value)


                Next

                ' Paid equals money-receipt balances of type Receipt in the range plus ipdreceamt.
                ' A DBNull sum means there are no receipts, leaving ipdreceamt alone. For example,
                ' receipts of 2000 plus 500 taken on services give 2500.
                cmd = New OleDbCommand("select sum(balanceamt) from moneyreceiptamt where regno=? and regbillno=? and typeof='Receipt' and recdate between #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("@regno", Val(cmbrednoedit.Text))
                cmd.Parameters.AddWithValue("@regbillno", Val(txtregmaxbillno.Text))
                reader = cmd.ExecuteReader
                While reader.Read

                    If IsDBNull(reader(0)) = True Then
                        txtpay.Text = 0 + ipdreceamt

                    Else
                        txtpay.Text = reader(0) + ipdreceamt
                    End If

                End While
                reader.Close()

                DataGridView4.Rows.Clear()
                cmd = New OleDbCommand("select recno,recdate,balanceamt,type,remarks,bankname,ddchcardno from moneyreceiptamt where regno=?  and regbillno=? and recdate between #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("@regno", Val(cmbrednoedit.Text))
                cmd.Parameters.AddWithValue("@regbillno", Val(txtregmaxbillno.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView4.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6))
                End While
                reader.Close()

                ' The service rows that carry received cash are listed as extra receipt lines
                ' tagged "IPD NO-" and "CASH ADJ NO-". This way the receipt grid shows the same
                ' money that ipdreceamt put into txtpay.
                cmd = New OleDbCommand("select ipdno,servicedate,receiveamt from ipdservice where regbillno=? and receiveamt>0 and servicedate between #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker3.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("@regbillno", Val(txtregmaxbillno.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView4.Rows.Add("IPD NO-" & reader(0), reader(1), reader(2), "CASH ADJ NO-" & reader(0), 0, 0, 0)
                End While
                reader.Close()


                ' Dues are total minus paid and can be negative.
                txtdues.Text = Val(txtamounttotal.Text) - Val(txtpay.Text)

                txtayshmanopdno.Text = 0
                ' Holds 0 unless a service row for this registration and bill supplies a value;
                ' the last row read wins.
                cmd = New OleDbCommand("select ayushmanopdno from ipdservice where regnoipd=? and regbillno=?", cnt)
                cmd.Parameters.AddWithValue("@regnoipd", Val(cmbrednoedit.Text))
                cmd.Parameters.AddWithValue("@regbillno", Val(txtregmaxbillno.Text))
                reader = cmd.ExecuteReader
                While reader.Read
                    txtayshmanopdno.Text = reader(0)
                End While
                reader.Close()


                ' For example, a total of 3000 with 3500 paid gives dues of -500, labelled "Adv
                ' Amt". Equal amounts keep "Dues Amt" with 0.
                If Val(txtamounttotal.Text) < Val(txtpay.Text) Then
                    Label31.Text = "Adv Amt"
                Else
                    Label31.Text = "Dues Amt"
                End If



                ' The column-7 cells are replaced with parsed Date values, so the dd/MM/yyyy
                ' format applies and the sort compares dates rather than text.
                DataGridView1ipd.Columns(7).DefaultCellStyle.Format = "dd/MM/yyyy"
                For i As Integer = 0 To DataGridView1ipd.Rows.Count - 1


                    Dim cellText As String = DataGridView1ipd.Rows(i).Cells(7).Value
                    Dim serviceDate As Date = Date.Parse(cellText)
                    DataGridView1ipd.Rows(i).Cells(7).Value = serviceDate
                Next


                ' Sorting comes last so it orders the final cell values.
                DataGridView1ipd.Sort(Column6, System.ComponentModel.ListSortDirection.Ascending)

            Catch ex As Exception
                ' The reader is closed if a failed step left it open, so the next command on the
                ' shared connection can still run.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
        Else
            ' Only the "ipdservice_date_group" format loads anything. Any other name just shows
            ' this message.
            MsgBox("<-- Plaese Select Correct Format name -->")
        End If
    End Sub

    ''' <summary>
    ''' Answering "Y" prefills the service name with "Bed-Allow", the name the load step re-prices
    ''' by days. Focus moves to the service box either way.
    ''' </summary>
    Private Sub cmbautoincrease_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbautoincrease.KeyDown
        If e.KeyCode = Keys.Enter Then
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


    Private Sub DataGridView4_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' F4 opens moneyreceipt in reprint mode for the current row, with entry controls disabled. The
    ''' receipt number is added to the list before it is set as the text, so the combo holds that
    ''' item. On "IPD NO-" rows the number passed is that tagged text.
    ''' </summary>
    Private Sub DataGridView4_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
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
            moneyreceipt.txtrecno.Text = DataGridView4.CurrentRow.Cells(0).Value
        End If
    End Sub


End Class
