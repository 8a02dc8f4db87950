' Loads one registered patient's inpatient billing record into the form for editing, and lets
' staff search registrations by number, name, mobile or manual number. ipdserviceedit reads the
' registration chosen in cmbrednoedit and takes the highest regbillno for it. That bill number
' then keys every later query: discharge check, room booking, service lines, receipts and money
' receipts. So txtregmaxbillno must be filled before those steps run. All queries reuse the shared
' cmd, reader and cnt objects and the form-level running totals. The button and checkbox handlers
' open related forms, passing the loaded patient's values.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices.Marshal
Imports System.Windows.Forms
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports GenCode128
Imports System.Drawing.Color
Imports Microsoft.Office.Interop.Excel.XlURLHandling
Imports VB = Microsoft.VisualBasic
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports QRCoder


Partial Public Class ipdserviceentrydatewise
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the whole display from the database. Each step closes the shared reader before the
    ''' next ExecuteReader reuses it. An exception outside the two inner Try blocks shows a message
    ''' and skips every remaining step, which can leave the form partly filled.
    ''' </summary>
    Public Sub ipdserviceedit()
        Try
            ' The totals are reset first because ipdamt, ipdreceamt and roombookamt are
            ' accumulated with += further down, and a second load would otherwise add to the
            ' previous patient's sums.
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

            ' Each box shows 0 if the registration query finds no row. txtmobileno is not reset,
            ' so it keeps its earlier text in that case.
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

            cmd = New OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,manualregno,mob1,regdate,selectgroup " &
                                   "from registration where regid=?", cnt)
            ' CDbl throws on empty or non-numeric text, and the outer Catch reports it before any
            ' query runs.
            cmd.Parameters.AddWithValue("@regid", CDbl(cmbrednoedit.Text))
            reader = cmd.ExecuteReader
            ' If more than one row came back, each later row overwrites the boxes, so the last
            ' row's values stay.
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
                ' The registration id is copied into both cmbrednoedit and txtipdno, and txtipdno
                ' is what the next query converts.
                cmbrednoedit.Text = reader(4)
                txtipdno.Text = reader(4)
                Label9.Text = reader(11)
            End While
            reader.Close()


            Try
                ' When a registration has several bill numbers, only the highest is used, so every
                ' later query shows that bill alone.
                cmd = New OleDbCommand("select max(regbillno) from registration where regid=?", cnt)
                cmd.Parameters.AddWithValue("@regid", CDbl(txtipdno.Text))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    ' max() returns one row with NULL when nothing matches, so this branch is how
                    ' a missing registration is detected. The 0 written here then makes the later
                    ' queries look up bill 0.
                    If IsDBNull(reader(0)) = True Then
                        txtregmaxbillno.Text = 0
                        MsgBox("< Reg No Not Find Please Check Registration Edit >")
                    Else
                        txtregmaxbillno.Text = reader(0)
                    End If
                End While
                reader.Close()
                ' txtascno receives the highest ascno already used on this bill, or 0 when the
                ' bill has no service lines yet.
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
                ' The lock controls are put back to editable first, so a lock left from a
                ' previously loaded discharged patient does not carry over.
                CheckBox7.Checked = False
                Label26.Hide()
                Button5.Enabled = True
                datetimepickerservicedt.Enabled = True

                cmd = New OleDbCommand("select regbillno from dischargebill where regbillno=?", cnt)
                cmd.Parameters.AddWithValue("@regbillno", CDbl(txtregmaxbillno.Text))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    ' The query already filters on this bill number, so any returned row means the
                    ' bill is discharged. Exit Sub then skips loading the room, services and
                    ' totals for that patient.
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


            ' If several room bookings exist for the bill, the last one read fills the boxes.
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

            ' select * is read by position. Index 4 is added to ipdamt and index 13 to ipdreceamt,
            ' so reordering the table's columns would shift these values.
            cmd = New OleDbCommand("select * from ipdservice where regbillno=? order by ascno asc ", cnt)
            cmd.Parameters.AddWithValue("@regbillno", CDbl(txtregmaxbillno.Text))
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1ipd.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(9), reader(10), reader(13), reader(17), reader(19))
                ipdamt += reader(4)
                ipdreceamt += reader(13)
            End While
            reader.Close()

            ' For Bed-Allow rows, the stored quantity and amount are replaced. Days become the gap
            ' from the admit date to the service date picker, and amount becomes days times the
            ' rate in cell 2. Example: admitted 1 March, picker 4 March, rate 500 gives 3 days and
            ' 1500.
            For i As Integer = 0 To DataGridView1ipd.Rows.Count - 1
                If DataGridView1ipd.Rows(i).Cells(1).Value = "Bed-Allow" Then
                    Dim dt1, dt2 As Date
                    dt1 = Convert.ToDateTime(txtadmitdate.Text)
                    dt2 = Convert.ToDateTime(datetimepickerservicedt.Text)
                    Dim diff = dt2.Subtract(dt1)
                    DataGridView1ipd.Rows(i).Cells(3).Value = Convert.ToInt32(diff.Days)

                    ' A same-day stay gives diff.Days = 0, which is raised to 1 so one day is
                    ' still charged. A 500 rate then yields 500.
                    If DataGridView1ipd.Rows(i).Cells(3).Value = 0 Then
                        DataGridView1ipd.Rows(i).Cells(3).Value = 1
                        DataGridView1ipd.Rows(i).Cells(4).Value = Val(DataGridView1ipd.Rows(i).Cells(3).Value * DataGridView1ipd.Rows(i).Cells(2).Value)
                    Else
                        DataGridView1ipd.Rows(i).Cells(4).Value = Val(DataGridView1ipd.Rows(i).Cells(3).Value * DataGridView1ipd.Rows(i).Cells(2).Value)
                    End If
                    ' roombookamt collects the recomputed bed amounts, not the stored ones.
                    roombookamt = roombookamt + Val(DataGridView1ipd.Rows(i).Cells(4).Value)
                End If
            Next

            ' This scans every ipdservice row, not just this bill's. With an empty table no row is
            ' read, so Label27 keeps its earlier visibility.
            cmd = New OleDbCommand("select regnoipd from ipdservice", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' The label is shown at the first ipdservice row that matches, and hidden when
                ' none does.
                If reader(0) = txtregno.Text Then
                    Label27.Show()
                    Exit While
                Else
                    Label27.Hide()
                End If
            End While
            reader.Close()

            DataGridView3testwise.Rows.Clear()
            ' Receipts tied to this bill are listed, with 0 in the fifth column for each row.
            cmd = New OleDbCommand("select rt.servicename,rt.entryno,rt.receiptdate,rt.amount from receipttype rt where rt.regbillno=?", cnt)
            cmd.Parameters.AddWithValue("@regbillno", CDbl(txtregmaxbillno.Text))
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView3testwise.Rows.Add(reader(0), reader(1), reader(2), reader(3), 0)
            End While
            reader.Close()

            ' The total adds cell 4 of every grid row, so it includes the recomputed bed amounts
            ' and can differ from ipdamt.
            txtamounttotal.Text = 0
            For i As Integer = 0 To DataGridView1ipd.Rows.Count - 1
                txtamounttotal.Text = Val(txtamounttotal.Text) + Val(DataGridView1ipd.Rows(i).Cells(4).Value)
            Next

            ' Paid amount is the sum of Receipt-type money receipts plus cash taken on service
            ' lines. Example: receipts 2000 and ipdreceamt 300 give 2300. With no receipts the sum
            ' is NULL and only ipdreceamt is used.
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
            ' This grid lists every money receipt for the bill whatever its typeof, while the paid
            ' sum above counts only the Receipt type.
            cmd = New OleDbCommand("select recno,recdate,balanceamt,type,remarks,bankname,ddchcardno from moneyreceiptamt where regno=?  and regbillno=?", cnt)
            cmd.Parameters.AddWithValue("@regno", CDbl(cmbrednoedit.Text))
            cmd.Parameters.AddWithValue("@regbillno", CDbl(txtregmaxbillno.Text))
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView4.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6))
            End While
            reader.Close()


            ' Cash received on service lines is appended to the same grid, with zeros in the last
            ' three columns. These are the same amounts already added into txtpay through
            ' ipdreceamt.
            cmd = New OleDbCommand("select ipdno,servicedate,receiveamt from ipdservice where regbillno=? and receiveamt>0", cnt)
            cmd.Parameters.AddWithValue("@regbillno", CDbl(txtregmaxbillno.Text))
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView4.Rows.Add("IPD NO-" & reader(0), reader(1), reader(2), "CASH ADJ NO-" & reader(0), 0, 0, 0)
            End While
            reader.Close()

            ' Dues are total minus paid, for example 5000 − 2300 = 2700. The result is negative
            ' when more has been paid than billed.
            txtdues.Text = Val(txtamounttotal.Text) - Val(txtpay.Text)

            txtayshmanopdno.Text = 0
            ' txtayshmanopdno stays 0 when no row matches, and otherwise shows the last row read.
            cmd = New OleDbCommand("select ayushmanopdno from ipdservice where regnoipd=? and regbillno=?", cnt)
            cmd.Parameters.AddWithValue("@regnoipd", CDbl(cmbrednoedit.Text))
            cmd.Parameters.AddWithValue("@regbillno", CDbl(txtregmaxbillno.Text))
            reader = cmd.ExecuteReader
            While reader.Read = True
                txtayshmanopdno.Text = reader(0)
            End While
            reader.Close()

            ' When paid exceeds the total, the label marks the negative dues as an advance. Equal
            ' amounts still show "Dues Amt".
            If Val(txtamounttotal.Text) < Val(txtpay.Text) Then
                Label31.Text = "Adv Amt"
            Else
                Label31.Text = "Dues Amt"
            End If

            ' Column 7 arrives as text. Each value is parsed with DateTime.Parse in the current
            ' culture so the dd/MM/yyyy format applies. A value that is not a date throws to the
            ' outer Catch.
            DataGridView1ipd.Columns(7).DefaultCellStyle.Format = "dd/MM/yyyy"
            For i As Integer = 0 To DataGridView1ipd.Rows.Count - 1
                Dim dtValue As String = DataGridView1ipd.Rows(i).Cells(7).Value
                Dim dt As DateTime = DateTime.Parse(dtValue)
                DataGridView1ipd.Rows(i).Cells(7).Value = dt
            Next
            ' Sorting runs after the conversion, so dates compare as dates rather than as strings.
            DataGridView1ipd.Sort(Column6, System.ComponentModel.ListSortDirection.Ascending)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Pressing Enter in the gender box moves focus to the mobile number box, keeping keyboard-only
    ''' entry in order.
    ''' </summary>
    Private Sub txtgender_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtgender.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtmobileno.Select()
        Else
        End If
    End Sub

    Private Sub txtgender_TextChanged(sender As Object, e As System.EventArgs) Handles txtgender.TextChanged
        Try

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Enter in the mobile box moves focus on to the address box.
    ''' </summary>
    Private Sub txtmobileno_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtmobileno.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtaddress.Select()
        Else
        End If
    End Sub

    Private Sub txtmobileno_TextChanged(sender As Object, e As System.EventArgs) Handles txtmobileno.TextChanged
        Try

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The package setup form opens on every state change, unchecking included. AddOwnedForm keeps
    ''' it owned by this form.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox8.CheckedChanged
        AddOwnedForm(packagesetupentry)
        packagesetupentry.Show()
    End Sub

    Private Sub Button2_Click_1(sender As System.Object, e As System.EventArgs) Handles Button2.Click


        ' Every row of reporta is deleted, for all patients, before the print form opens.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        ' The print form receives the value IPDSERVICE2 through its Label1.
        defultprintipd.Label1.Text = "IPDSERVICE2"
        AddOwnedForm(defultprintipd)
        defultprintipd.Show()

    End Sub

    ''' <summary>
    ''' Opens receipt entry prefilled with the loaded patient, using the current dues as the default
    ''' amount. txtregmaxbillno is passed as its bill number, which is the bill the money receipt
    ''' queries in ipdserviceedit filter on.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As System.EventArgs) Handles Button4.Click
        AddOwnedForm(receiptentrypathoerp)
        receiptentrypathoerp.Show()


        ' With the update button hidden and the registration box disabled, the receipt form can
        ' only add a new receipt for this patient.
        receiptentrypathoerp.btnupdate.Hide()

        receiptentrypathoerp.txtregno.Text = txtregno.Text
        receiptentrypathoerp.txtpateintname.Text = txtname.Text
        receiptentrypathoerp.txtaddress1.Text = txtaddress.Text
        receiptentrypathoerp.txtmob1.Text = txtmobileno.Text
        receiptentrypathoerp.txtamount.Text = txtdues.Text
        receiptentrypathoerp.Label9.Text = "Receipt"
        receiptentrypathoerp.txtregno.Enabled = False
        receiptentrypathoerp.txtadjustno.Text = receiptentrypathoerp.txtregno.Text
        receiptentrypathoerp.txtmaxbillno.Text = txtregmaxbillno.Text
        receiptentrypathoerp.txtamount.Select()
    End Sub

    ''' <summary>
    ''' Each keystroke reruns a %text% LIKE search and refills DataGridView2. Emptied text gives
    ''' "%%", which matches every non-null value.
    ''' </summary>
    Private Sub txtregnofind_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtregnofind.TextChanged
        Try

            DataGridView2.Rows.Clear()
            cmd = New OleDbCommand("select regid,namepatient,mob1,manualregno from registration where regid like ? order by regid asc", cnt)
            cmd.Parameters.AddWithValue("@regid", "%" & txtregnofind.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView2.Rows.Add(reader(0), reader(1), reader(2), reader(3))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' All four search boxes share DataGridView2, so the grid shows the results of whichever box
    ''' changed last.
    ''' </summary>
    Private Sub txtpatientfind_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtpatientfind.TextChanged
        Try

            DataGridView2.Rows.Clear()
            cmd = New OleDbCommand("select regid,namepatient,mob1,manualregno from registration where namepatient like ? order by regid asc", cnt)
            cmd.Parameters.AddWithValue("@namepatient", "%" & txtpatientfind.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView2.Rows.Add(reader(0), reader(1), reader(2), reader(3))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtmobnofind_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtmobnofind.TextChanged
        Try

            DataGridView2.Rows.Clear()
            cmd = New OleDbCommand("select regid,namepatient,mob1,manualregno from registration where mob1 like ? order by regid asc", cnt)
            cmd.Parameters.AddWithValue("@mob1", "%" & txtmobnofind.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView2.Rows.Add(reader(0), reader(1), reader(2), reader(3))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtmanualregnofind_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtmanualregnofind.TextChanged
        Try

            DataGridView2.Rows.Clear()
            cmd = New OleDbCommand("select regid,namepatient,mob1,manualregno from registration where manualregno like ? order by regid asc", cnt)
            cmd.Parameters.AddWithValue("@manualregno", "%" & txtmanualregnofind.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView2.Rows.Add(reader(0), reader(1), reader(2), reader(3))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
