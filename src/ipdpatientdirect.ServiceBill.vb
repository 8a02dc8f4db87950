' Opens the IPD service bill form for the registration number shown on this form and fills it from
' the database. The Button1 handler runs a fixed sequence of OleDb queries over a shared
' connection, command and reader, closing each reader before the next command executes. It first
' copies registration details and finds the highest registration bill number. If that bill number
' is already recorded in ipdservice, it switches the service form toward editing and stops.
' Otherwise it loads room booking, room-charge rows, test and diagnostic receipts and money
' receipts, then works out the total and the dues. The other handlers just close this form.
Partial Public Class ipdpatientdirect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every lookup keys on Val(lblregno.Text), so a non-numeric label turns into registration 0.
    ''' Any exception raised outside the two inner Try blocks shows a message box and skips the
    ''' remaining steps.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The service form is made owned and shown before any query runs, so it appears even when
        ' loading fails.
        Me.AddOwnedForm(ipdservice)
        ipdservice.Show()
        Try


            ipdservice.CheckBox7.Checked = False
            ' Columns are copied in select order. If several rows match, the last row's values
            ' remain. A null column raises an exception that ends the load through the outer
            ' Catch.
            cmd = New OleDb.OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,manualregno from registration where regid=" & Val(lblregno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ipdservice.txtname.Text = reader(0)
                ipdservice.txtage.Text = reader(1)
                ipdservice.txtgender.Text = reader(2)
                ipdservice.txtaddress.Text = reader(3)
                ipdservice.txtregno.Text = reader(4)
                ipdservice.txtparentname.Text = reader(5)
                ipdservice.txtpayment.Text = reader(6)
                ipdservice.txtdoctorconsult.Text = reader(7)
                ipdservice.txtmanualregno.Text = reader(8)
            End While
            reader.Close()
            'find max bill no
            Try
                ' Starting at 0 keeps a usable value when the registration has no bill numbers,
                ' because max() then returns null.
                ipdservice.txtregmaxbillno.Text = 0
                cmd = New OleDb.OleDbCommand("select max(regbillno) from registration where regid=" & Val(lblregno.Text) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    If Not IsDBNull(reader(0)) Then ipdservice.txtregmaxbillno.Text = reader(0)
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try
                ' TextBox1 receives the highest regbillno already stored in ipdservice for this
                ' registration, or 0 when there is none.
                cmd = New OleDb.OleDbCommand("select max(regbillno) from ipdservice where regnoipd=" & Val(lblregno.Text) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        ipdservice.TextBox1.Text = 0
                    Else
                        ipdservice.TextBox1.Text = reader(0)
                    End If
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' A match means a service bill already exists for the registration's latest bill
            ' number. CheckBox5 is ticked, cmbrednoedit is set, the user is prompted, and Exit Sub
            ' leaves before any totals are built. Because of this exit, cmbregno at the end is
            ' also never set.
            cmd = New OleDb.OleDbCommand("select regbillno from ipdservice where regbillno=?", cnt)
            cmd.Parameters.AddWithValue("@regbillno", ipdservice.txtregmaxbillno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If reader(0) = ipdservice.txtregmaxbillno.Text Then
                    ipdservice.CheckBox5.Checked = True
                    ipdservice.cmbrednoedit.Text = Val(lblregno.Text)
                    MsgBox(" <- Patient IPD SERVICE REGISTERED SO PLEASE CLICK -> 'Check To Edit' ->")
                    reader.Close()
                    Exit Sub
                End If
            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,manualregno from registration where regid=" & Val(lblregno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ipdservice.txtname.Text = reader(0)
                ipdservice.txtage.Text = reader(1)
                ipdservice.txtgender.Text = reader(2)
                ipdservice.txtaddress.Text = reader(3)
                ipdservice.txtregno.Text = reader(4)
                ipdservice.txtparentname.Text = reader(5)
                ipdservice.txtpayment.Text = reader(6)
                ipdservice.txtdoctorconsult.Text = reader(7)
                ipdservice.txtmanualregno.Text = reader(8)
            End While
            reader.Close()
            ' The admit date stays editable unless a booking row is found just below, which fills
            ' the date and locks the box.
            ipdservice.txtadmitdate.Enabled = True
            ' The booking is matched on both the registration number and this form's bill number
            ' txtrebbillno.
            cmd = New OleDb.OleDbCommand("select dateadmitt,nameofroom,roomcharge from roombooking where regnumber=" & Val(lblregno.Text) & " and regbillno=" & Val(txtrebbillno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ipdservice.txtadmitdate.Text = reader(0)
                ipdservice.txtroomname.Text = reader(1)
                ipdservice.txtbed.Text = reader(2)
                ipdservice.txtadmitdate.Enabled = False
            End While
            reader.Close()
            ' room book add in ipd service record
            ipdserviceadd.DataGridView1ipdaddnew.Rows.Clear()
            Dim dateadmit, datendis As Date
            Dim k As Integer
            Dim ts As TimeSpan
            ' Rows are selected by bill number alone. Each new grid row holds the room label, the
            ' charge in cell 2, 0 in cells 3 and 4, and the booking date and patient name further
            ' along.
            cmd = New OleDb.OleDbCommand("select nameofroom,roomcharge,dateadmitt,patientname,nameofroom from roombooking where regbillno=" & Val(txtrebbillno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ipdserviceadd.DataGridView1ipdaddnew.Rows.Add("ROOM BOOKING-" & reader(0), "Bed-Allow", reader(1), 0, 0, "DELETE", ipdservice.txtipdno.Text, reader(2), reader(3), ipdservice.txtregno.Text, reader(4), 0)
            End While
            reader.Close()
            For k = 0 To ipdserviceadd.DataGridView1ipdaddnew.Rows.Count - 1
                ' Convert.ToDateTime throws on an unparsable admit or service date, which ends the
                ' load through the outer Catch.
                dateadmit = Convert.ToDateTime(ipdservice.txtadmitdate.Text)
                datendis = Convert.ToDateTime(ipdservice.datetimepickerservicedt.Text)
                ts = datendis.Subtract(dateadmit)
                ipdserviceadd.DataGridView1ipdaddnew.Rows(k).Cells(4).Value = Convert.ToInt32(ts.Days)
                ' Rows are added with cell 3 at 0, so the first branch sets it to 1. Cell 4 is
                ' then replaced by 1 × charge, overwriting the day count. For example, a charge of
                ' 500 gives an amount of 500 whatever the stay length.
                If ipdserviceadd.DataGridView1ipdaddnew.Rows(k).Cells(3).Value = 0 Then
                    ipdserviceadd.DataGridView1ipdaddnew.Rows(k).Cells(3).Value = 1
                    ipdserviceadd.DataGridView1ipdaddnew.Rows(k).Cells(4).Value = Val(ipdserviceadd.DataGridView1ipdaddnew.Rows(k).Cells(3).Value * ipdserviceadd.DataGridView1ipdaddnew.Rows(k).Cells(2).Value)
                Else
                    ipdserviceadd.DataGridView1ipdaddnew.Rows(k).Cells(4).Value = Val(ipdserviceadd.DataGridView1ipdaddnew.Rows(k).Cells(3).Value * ipdserviceadd.DataGridView1ipdaddnew.Rows(k).Cells(2).Value)
                End If
                ' roombookamt is added to from its current value and is not reset within this
                ' handler.
                roombookamt = CDbl(roombookamt) + Val(ipdserviceadd.DataGridView1ipdaddnew.Rows(k).Cells(4).Value)

            Next
            'rec tot ipd service
            Dim p As Integer
            ' recamtser likewise accumulates column 4 of the service grid onto its existing value.
            For p = 0 To ipdservice.DataGridView1ipd.Rows.Count - 1
                recamtser += Val(ipdservice.DataGridView1ipd.Rows(p).Cells(4).Value)
            Next
            cmd = New OleDb.OleDbCommand("select consltant from registration where regid=" & Val(lblregno.Text) & " and regbillno=" & Val(txtrebbillno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ipdservice.txtdoctorconsult.Text = reader(0)
            End While
            reader.Close()
            ' The running amounts are added to whatever number the total box already holds.
            ipdservice.txtamounttotal.Text = Val(ipdservice.txtamounttotal.Text) + CDbl(roombookamt) + CDbl(regamt) + CDbl(ipdamt) + CDbl(sampleamt) + CDbl(recamtser) + CDbl(recamttest) + CDbl(recamtmoney)
            ' Label26 shows once a discharge row matches both the IPD number and the registration
            ' number; the scan stops there. Otherwise the last row read hides it. With no rows at
            ' all, its visibility is left unchanged.
            cmd = New OleDb.OleDbCommand("select ipdno,regnoipd from dischargebill", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If reader(0) = ipdservice.txtipdno.Text And reader(1) = ipdservice.txtregno.Text Then
                    ipdservice.Label26.Show()
                    Exit While
                Else
                    ipdservice.Label26.Hide()
                End If
            End While
            reader.Close()
            ' Label27 follows the same rule for any ipdservice row carrying this registration
            ' number.
            cmd = New OleDb.OleDbCommand("select regnoipd from ipdservice", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If reader(0) = ipdservice.txtregno.Text Then
                    ipdservice.Label27.Show()
                    Exit While
                Else
                    ipdservice.Label27.Hide()
                End If
            End While
            reader.Close()
            ipdservice.DataGridView3testwise.Rows.Clear()
            ' Here regno is compared as quoted text, unlike the numeric comparisons in the other
            ' queries.
            cmd = New OleDb.OleDbCommand("select rt.servicename,rt.entryno,rt.receiptdate,rt.amount from receipttype rt " _
                                    & "where rt.regno='" & Val(lblregno.Text) & "'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Cell 4 starts at 0 and is filled with a catalogue cost below when the service
                ' name is found.
                ipdservice.DataGridView3testwise.Rows.Add(reader(0), reader(1), reader(2), reader(3), 0)
            End While
            reader.Close()
            Dim i As Integer
            ' Each service name is looked up first as a test, then as a diagnostic. A diagnostic
            ' match overwrites a test cost, and a name found in neither keeps 0.
            For i = 0 To ipdservice.DataGridView3testwise.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select nettestcost from testname where testname=?", cnt)
                cmd.Parameters.AddWithValue("@testname", Convert.ToString(ipdservice.DataGridView3testwise.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    ipdservice.DataGridView3testwise.Rows(i).Cells(4).Value = reader(0)
                End While
                reader.Close()
                cmd = New OleDb.OleDbCommand("select netdiagnosticcost from diagnosticname where diagnosticname=?", cnt)
                cmd.Parameters.AddWithValue("@diagnosticname", Convert.ToString(ipdservice.DataGridView3testwise.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    ipdservice.DataGridView3testwise.Rows(i).Cells(4).Value = reader(0)
                End While
                reader.Close()
            Next
            'money receipt
            cmd = New OleDb.OleDbCommand("select sum(balanceamt) from moneyreceiptamt where regno=" & Val(lblregno.Text) & " and typeof='Receipt'", cnt)
            ' txtpay gets the summed balanceamt of Receipt rows, or 0 when the sum is null because
            ' there are no rows.
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    ipdservice.txtpay.Text = 0
                Else
                    ipdservice.txtpay.Text = reader(0)
                End If

            End While
            reader.Close()
            ' The combined figure set earlier is discarded. The total is rebuilt only from column
            ' 4 of the service grid.
            ipdservice.txtamounttotal.Text = 0
            Dim m As Integer
            For m = 0 To ipdservice.DataGridView1ipd.Rows.Count - 1
                ipdservice.txtamounttotal.Text = Val(ipdservice.txtamounttotal.Text) + Val(ipdservice.DataGridView1ipd.Rows(m).Cells(4).Value)
            Next
            ipdservice.DataGridView4.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select recno,recdate,recamt,type,remarks,bankname,ddchcardno from moneyreceiptamt where regno=" & Val(lblregno.Text) & " and typeof='Receipt'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ipdservice.DataGridView4.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6))
            End While
            reader.Close()
            ' Dues are the total minus the amount paid. For example, a total of 1200 and a payment
            ' of 500 give 700.
            ipdservice.txtdues.Text = CDbl(ipdservice.txtamounttotal.Text) - Val(ipdservice.txtpay.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' This runs after the Try completes or fails, but not after the early exit for an existing
        ' bill.
        ipdservice.cmbregno.Text = Val(lblregno.Text)
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
