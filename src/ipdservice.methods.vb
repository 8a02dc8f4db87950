Imports System.Data.OleDb
Partial Class ipdservice

    Public Sub ipdserviceedit()
        Try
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
            cmd = New OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,manualregno,mob1,regdate,selectgroup " &
                                   "from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("@regid", CDbl(cmbrednoedit.Text))
            reader = cmd.ExecuteReader
            While reader.Read = True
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
                If cmbrednoedit.Text <> CStr(reader(4)) Then cmbrednoedit.Text = reader(4)
                txtipdno.Text = reader(4)
                Label9.Text = reader(11)
            End While
            reader.Close()
            Try
                cmd = New OleDbCommand("select max(regbillno) from registration where regid=?", cnt)
                cmd.Parameters.AddWithValue("@regid", CDbl(txtipdno.Text))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If IsDBNull(reader(0)) = True Then
                        txtregmaxbillno.Text = 0
                        MsgBox("< Reg No Not Find Please Check Registration Edit >")
                    Else
                        txtregmaxbillno.Text = reader(0)
                    End If
                End While
                reader.Close()
                cmd = New OleDbCommand("select max(ascno) from ipdservice where regbillno=?", cnt)
                cmd.Parameters.AddWithValue("@regbillno", CDbl(txtregmaxbillno.Text))
                reader = cmd.ExecuteReader
                While reader.Read = True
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
                Label26.Hide()
                Button5.Enabled = True
                datetimepickerservicedt.Enabled = True
                cmd = New OleDbCommand("select regbillno from dischargebill where regbillno=?", cnt)
                cmd.Parameters.AddWithValue("@regbillno", CDbl(txtregmaxbillno.Text))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    If reader(0) = txtregmaxbillno.Text Then
                        Label26.Show()
                        Button5.Enabled = False
                        datetimepickerservicedt.Enabled = False
                        MsgBox(" <- Patient Discharge So Please Don't Edit Ipd Service' ->")
                        reader.Close()
                        Exit Sub
                    Else
                        Label26.Hide()
                        Button5.Enabled = True
                        datetimepickerservicedt.Enabled = True
                    End If
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            cmd = New OleDbCommand("select dateadmitt,nameofroom,roomcharge,entrytime from roombooking where regbillno=?", cnt)
            cmd.Parameters.AddWithValue("@regbillno", CDbl(txtregmaxbillno.Text))
            reader = cmd.ExecuteReader
            While reader.Read = True
                txtadmitdate.Text = reader(0)
                txtroomname.Text = reader(1)
                txtbed.Text = reader(2)
                lbladmittime.Text = reader(3)
            End While
            reader.Close()
            cmd = New OleDbCommand("select * from ipdservice where regbillno=? order by ascno asc ", cnt)
            cmd.Parameters.AddWithValue("@regbillno", CDbl(txtregmaxbillno.Text))
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1ipd.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(9), reader(10), reader(13), reader(17), reader(19))
                ipdamt += reader(4)
                ipdreceamt += reader(13)
            End While
            reader.Close()
            For i As Integer = 0 To DataGridView1ipd.Rows.Count - 1
                If DataGridView1ipd.Rows(i).Cells(1).Value = "Bed-Allow" Then
                    Dim dt1, dt2 As Date
                    dt1 = Convert.ToDateTime(txtadmitdate.Text)
                    dt2 = Convert.ToDateTime(datetimepickerservicedt.Text)
                    Dim diff = dt2.Subtract(dt1)
                    DataGridView1ipd.Rows(i).Cells(3).Value = Convert.ToInt32(diff.Days)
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
            While reader.Read = True
                If reader(0) = txtregno.Text Then
                    Label27.Show()
                    Exit While
                Else
                    Label27.Hide()
                End If
            End While
            reader.Close()
            DataGridView3testwise.Rows.Clear()
            cmd = New OleDbCommand("select rt.servicename,rt.entryno,rt.receiptdate,rt.amount from receipttype rt where rt.regbillno=?", cnt)
            cmd.Parameters.AddWithValue("@regbillno", CDbl(txtregmaxbillno.Text))
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView3testwise.Rows.Add(reader(0), reader(1), reader(2), reader(3), 0)
            End While
            reader.Close()
            txtamounttotal.Text = 0
            For i As Integer = 0 To DataGridView1ipd.Rows.Count - 1
                txtamounttotal.Text = Val(txtamounttotal.Text) + Val(DataGridView1ipd.Rows(i).Cells(4).Value)
            Next
            cmd = New OleDbCommand("select sum(balanceamt) from moneyreceiptamt where regno=? " &
                           "and regbillno=? and typeof='Receipt'", cnt)
            cmd.Parameters.AddWithValue("@regno", CDbl(cmbrednoedit.Text))
            cmd.Parameters.AddWithValue("@regbillno", CDbl(txtregmaxbillno.Text))
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader(0)) Then
                    txtpay.Text = Decimal.Zero + ipdreceamt
                Else
                    txtpay.Text = reader(0) + ipdreceamt
                End If
            End While
            reader.Close()
            DataGridView4.Rows.Clear()
            cmd = New OleDbCommand("select recno,recdate,balanceamt,type,remarks,bankname,ddchcardno from moneyreceiptamt where regno=?  and regbillno=?", cnt)
            cmd.Parameters.AddWithValue("@regno", CDbl(cmbrednoedit.Text))
            cmd.Parameters.AddWithValue("@regbillno", CDbl(txtregmaxbillno.Text))
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView4.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6))
            End While
            reader.Close()
            cmd = New OleDbCommand("select ipdno,servicedate,receiveamt from ipdservice where regbillno=? and receiveamt>0", cnt)
            cmd.Parameters.AddWithValue("@regbillno", CDbl(txtregmaxbillno.Text))
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView4.Rows.Add("IPD NO-" & reader(0), reader(1), reader(2), "CASH ADJ NO-" & reader(0), 0, 0, 0)
            End While
            reader.Close()
            txtdues.Text = Val(txtamounttotal.Text) - Val(txtpay.Text)
            txtayshmanopdno.Text = 0
            cmd = New OleDbCommand("select ayushmanopdno from ipdservice where regnoipd=? and regbillno=?", cnt)
            cmd.Parameters.AddWithValue("@regnoipd", CDbl(cmbrednoedit.Text))
            cmd.Parameters.AddWithValue("@regbillno", CDbl(txtregmaxbillno.Text))
            reader = cmd.ExecuteReader
            While reader.Read = True
                txtayshmanopdno.Text = reader(0)
            End While
            reader.Close()
            If Val(txtamounttotal.Text) < Val(txtpay.Text) Then
                Label31.Text = "Adv Amt"
            Else
                Label31.Text = "Dues Amt"
            End If
            DataGridView1ipd.Columns(7).DefaultCellStyle.Format = "dd/MM/yyyy"
            For i As Integer = 0 To DataGridView1ipd.Rows.Count - 1
                Dim dtValue As String = DataGridView1ipd.Rows(i).Cells(7).Value
                Dim dt As DateTime = DateTime.Parse(dtValue)
                DataGridView1ipd.Rows(i).Cells(7).Value = dt
            Next
            DataGridView1ipd.Sort(Column6, System.ComponentModel.ListSortDirection.Ascending)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The lists the screen picks from, as its copies ipdserviceentrydatewise and
    ''' ipdservicequatation load them: reg nos of the dates, reg nos with IPD lines (edit), the
    ''' services and the doctors.
    ''' </summary>
    Private Sub ipdservice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbrednoedit.Enabled = False
        PictureBox1.Hide()
        DataGridView3testwise.Hide()
        Label26.Hide()
        Label27.Hide()
        chksample.Checked = True
        Try
            cmd = New OleDbCommand("select distinct regnoipd from ipdservice order by regnoipd asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbrednoedit.Items.Add(reader.Item(0))
            End While
            reader.Close()
            cmd = New OleDbCommand("select distinct regid from registration where regdate between #" + homepage.DateTimePicker3to.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# order by regid asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbregno.Items.Add(reader.Item(0))
            End While
            reader.Close()
            For Each q In New String() {"select testname from testname", "select * from servicename", "select diagnosticname from diagnosticname", "select roomname from roomname"}
                cmd = New OleDbCommand(q, cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmbservicename.Items.Add(reader.Item(0))
                End While
                reader.Close()
            Next
            cmd = New OleDbCommand("select * from doctorconsltantnameentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbdoctorcons.Items.Add(reader.Item(1))
                cmbservicename.Items.Add(reader.Item(1))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A patient picked by reg no: loaded as ipdserviceedit loads one; an admitted patient with no
    ''' IPD rows yet gets the bed of the room booking in ipdserviceadd, as ipdpatientdirect puts it.
    ''' </summary>
    Private Sub cmbregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregno.KeyDown
        If e.KeyCode = Keys.Enter Then
            ipdservicenew()
            cmbservicename.Select()
        End If
    End Sub

    Private Sub cmbregno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregno.SelectedIndexChanged
        ipdservicenew()
    End Sub

    Sub ipdservicenew()
        cmbrednoedit.Text = cmbregno.Text
        Call ipdserviceedit()
        If DataGridView1ipd.Rows.Count = 0 Then
            ipdserviceadd.DataGridView1ipdaddnew.Rows.Clear()
            cmd = New OleDbCommand("select nameofroom,roomcharge,dateadmitt,patientname,nameofroom from roombooking where regnumber=? and regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(txtregno.Text))
            cmd.Parameters.AddWithValue("?", Val(txtregmaxbillno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                ipdserviceadd.DataGridView1ipdaddnew.Rows.Add("ROOM BOOKING-" & reader(0), "Bed-Allow", reader(1), 1, reader(1), "DELETE", txtipdno.Text, reader(2), reader(3), txtregno.Text, reader(4), 0)
            End While
            reader.Close()
            If ipdserviceadd.DataGridView1ipdaddnew.Rows.Count > 0 Then
                Me.AddOwnedForm(ipdserviceadd)
                ipdserviceadd.Show()
            End If
        End If
    End Sub

    Private Sub txtcharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcharge.TextChanged, txtqty.TextChanged
        txtamount.Text = Val(txtcharge.Text) * Val(txtqty.Text)
    End Sub

    ''' <summary>
    ''' Add &amp; Save: the service line into ipdservice, as ipdservicequatation's Button5 adds
    ''' one to its estimate.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If txtrecamt.Text = "" Then txtrecamt.Text = "0"
        If txtqty.Text = "" Then txtqty.Text = "1"
        Try
            txttaxamt.Text = Val(txtamount.Text) * Val(txttaxper.Text) / 100
            cmd = New OleDbCommand("insert into ipdservice values(?,?,?,?,?,'delete',?,?,?,?,?,?," & 0 & ",?,?,?,?,?,?,?,?,?)", cnt)
            For Each v In New Object() {cmbservicename.Text, cmbdoctorcons.Text, Val(txtcharge.Text), Val(txtqty.Text), Val(txtamount.Text), Val(txtipdno.Text), datetimepickerservicedt.Text, DateTimePicker1.Text, txtname.Text, Val(txtregno.Text), txtroomname.Text, Val(txtrecamt.Text), homepage.Label2user.Text, homepage.lbltime.Text, txtayshmanopdno.Text, txtservicegroup.Text, Val(txtregmaxbillno.Text), Val(txtascno.Text) + 1, Val(txttaxper.Text), Val(txttaxamt.Text)}
                cmd.Parameters.AddWithValue("?", v)
            Next
            cmd.ExecuteNonQuery()
            DataGridView1ipd.Rows.Add(cmbservicename.Text, cmbdoctorcons.Text, txtcharge.Text, txtqty.Text, txtamount.Text, "Delete", txtipdno.Text, datetimepickerservicedt.Text, txtname.Text, txtregno.Text, txtrecamt.Text, txtservicegroup.Text, Val(txtascno.Text) + 1, txttaxper.Text, txttaxamt.Text)
            txtascno.Text = Val(txtascno.Text) + 1
            txtamounttotal.Text = Val(txtamounttotal.Text) + Val(txtamount.Text)
            txttotaltaxamt.Text = Val(txttotaltaxamt.Text) + Val(txttaxamt.Text)
            txtpay.Text = Val(txtpay.Text) + Val(txtrecamt.Text)
            txtdues.Text = Val(txtamounttotal.Text) - Val(txtpay.Text)
            If Val(txtamounttotal.Text) < Val(txtpay.Text) Then Label31.Text = "Adv Amt" Else Label31.Text = "Dues Amt"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        cmbservicename.Text = ""
        txtcharge.Text = 0
        txtrecamt.Text = 0
        datetimepickerservicedt.Select()
    End Sub

End Class
