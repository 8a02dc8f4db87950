' Shows a patient's inpatient service charges, money receipts and refund amount on the patient
' status form, and builds a dues summary from them. The three service searches (date range, exact
' name, name prefix while typing) follow the same path: clear DataGridView1ipd, fill it from
' ipdservice, add each row's amount to ipdamt, then rewrite every Bed-Allow row from the admission
' date. All queries share the class-level cmd, reader and cnt, so each handler closes its reader
' before another command runs. Selecting a patient in DataGridView3 sets cmbregno, runs the
' loaders in a fixed order, then combines their text boxes into totals and dues. Button15 copies
' the current service grid into the reporta table and opens a report view.
Imports System.Data.OleDb
Partial Public Class patientstatus
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists services whose servicedate falls between DateTimePicker4 and DateTimePicker3,
    ''' inclusive at both ends as BETWEEN is. Time parts are dropped with .Date.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        DataGridView1ipd.Rows.Clear()
        ipdamt = 0
        ' OleDb binds ? placeholders by position, so the AddWithValue order must match the
        ' placeholders; the parameter names are ignored.
        cmd = New OleDbCommand("select * from ipdservice where regnoipd=? and servicedate between ? and ?", cnt)
        ' Val returns 0 for text that is not numeric, so a blank or non-numeric registration
        ' number matches registration 0.
        cmd.Parameters.AddWithValue("@regnoipd", Val(cmbregno.Text))
        cmd.Parameters.AddWithValue("@fromdate", Me.DateTimePicker4.Value.Date)
        cmd.Parameters.AddWithValue("@todate", Me.DateTimePicker3.Value.Date)
        reader = cmd.ExecuteReader
        While (reader.Read() = True)
            ' The grid takes reader columns 0 to 8 and then 10, skipping column 9, so grid cell
            ' indexes differ from table column indexes after cell 8.
            DataGridView1ipd.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(10))
            ' ipdamt adds up column 4 as stored in the table, before the Bed-Allow rows are
            ' recomputed below, so it does not include the recomputed bed amounts.
            ipdamt += reader(4)
        End While
        reader.Close()
        Dim i1 As Integer
        Dim d1, d2 As Date
        Dim d31 As TimeSpan
        For i1 = 0 To DataGridView1ipd.Rows.Count - 1

            If (DataGridView1ipd.Rows(i1).Cells(1).Value = "Bed-Allow") Then

                d1 = Convert.ToDateTime(Me.txtadmitdate.Text)
                d2 = Convert.ToDateTime(homepage.DATETIMEPIKER1today.Text)
                ' TimeSpan.Days keeps only whole days, so a span of 1 day 23 hours counts as 1.
                d31 = d2.Subtract(d1)

                DataGridView1ipd.Rows(i1).Cells(3).Value = (Convert.ToInt32(d31.Days))

                ' A stay of less than one day gives 0 days and is billed as 1. Cell 4 is days
                ' times the rate in cell 2; for example, 3 days at 500 gives 1500.
                If (DataGridView1ipd.Rows(i1).Cells(3).Value = 0) Then
                    DataGridView1ipd.Rows(i1).Cells(3).Value = 1
                    DataGridView1ipd.Rows(i1).Cells(4).Value = Val(DataGridView1ipd.Rows(i1).Cells(3).Value * DataGridView1ipd.Rows(i1).Cells(2).Value)
                Else
                    DataGridView1ipd.Rows(i1).Cells(4).Value = Val(DataGridView1ipd.Rows(i1).Cells(3).Value * DataGridView1ipd.Rows(i1).Cells(2).Value)
                End If

                ' roombookamt gets each recomputed bed amount added to its existing value and is
                ' not set to zero in this handler.
                roombookamt = Convert.ToDouble(roombookamt) + Val(DataGridView1ipd.Rows(i1).Cells(4).Value)

            End If


        Next i1
        ' Button5 stays hidden until the next patient is picked in DataGridView3, whose CellClick
        ' shows it again.
        Button5.Hide()
    End Sub

    ''' <summary>
    ''' Same load and bed recomputation as Button13, but it matches servicename exactly instead of
    ''' filtering by date.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        DataGridView1ipd.Rows.Clear()
        ipdamt = 0
        cmd = New OleDbCommand("select * from ipdservice where regnoipd=? and servicename=?", cnt)
        cmd.Parameters.AddWithValue("@regnoipd", Val(cmbregno.Text))
        cmd.Parameters.AddWithValue("@servicename", txtsearchservice.Text)
        reader = cmd.ExecuteReader
        While (reader.Read() = True)
            DataGridView1ipd.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(10))
            ipdamt += reader(4)
        End While
        reader.Close()

        Dim i1 As Integer
        Dim d1, d2 As Date
        Dim d31 As TimeSpan
        For i1 = 0 To DataGridView1ipd.Rows.Count - 1

            If (DataGridView1ipd.Rows(i1).Cells(1).Value = "Bed-Allow") Then

                d1 = Convert.ToDateTime(Me.txtadmitdate.Text)
                d2 = Convert.ToDateTime(homepage.DATETIMEPIKER1today.Text)
                d31 = d2.Subtract(d1)

                DataGridView1ipd.Rows(i1).Cells(3).Value = (Convert.ToInt32(d31.Days))

                If (DataGridView1ipd.Rows(i1).Cells(3).Value = 0) Then
                    DataGridView1ipd.Rows(i1).Cells(3).Value = 1
                    DataGridView1ipd.Rows(i1).Cells(4).Value = Val(DataGridView1ipd.Rows(i1).Cells(3).Value * DataGridView1ipd.Rows(i1).Cells(2).Value)
                Else
                    DataGridView1ipd.Rows(i1).Cells(4).Value = Val(DataGridView1ipd.Rows(i1).Cells(3).Value * DataGridView1ipd.Rows(i1).Cells(2).Value)
                End If

                roombookamt = Convert.ToDouble(roombookamt) + Val(DataGridView1ipd.Rows(i1).Cells(4).Value)

            End If


        Next i1
        Button5.Hide()
    End Sub

    ''' <summary>
    ''' Enter copies the current grid row's service name into the search box and moves focus to
    ''' Button14, which runs the exact-name search. If the grid has no current row, CurrentRow is
    ''' Nothing and reading its cells throws.
    ''' </summary>
    Private Sub txtsearchservice_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsearchservice.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtsearchservice.Text = DataGridView1ipd.CurrentRow.Cells(0).Value
            Button14.Select()
        End If
    End Sub

    ''' <summary>
    ''' KeyPress fires before the typed character reaches Text, so each search uses the text as it
    ''' was before this key. On Enter, KeyDown runs first and copies the row's name, so this prefix
    ''' search then uses that copied name. Unlike the button searches, it leaves Button5 visible.
    ''' </summary>
    Private Sub txtsearchservice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtsearchservice.KeyPress
        DataGridView1ipd.Rows.Clear()
        ipdamt = 0
        cmd = New OleDbCommand("select * from ipdservice where regnoipd=? and servicename like ?", cnt)
        cmd.Parameters.AddWithValue("@regnoipd", Val(cmbregno.Text))
        ' The trailing % makes this a prefix match; empty text therefore lists every service for
        ' the registration number.
        cmd.Parameters.AddWithValue("@servicename", txtsearchservice.Text & "%")
        reader = cmd.ExecuteReader
        While (reader.Read() = True)
            DataGridView1ipd.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(10))
            ipdamt += reader(4)
        End While
        reader.Close()

        Dim i1 As Integer
        Dim d1, d2 As Date
        Dim d31 As TimeSpan
        For i1 = 0 To DataGridView1ipd.Rows.Count - 1

            If (DataGridView1ipd.Rows(i1).Cells(1).Value = "Bed-Allow") Then

                d1 = Convert.ToDateTime(Me.txtadmitdate.Text)
                d2 = Convert.ToDateTime(homepage.DATETIMEPIKER1today.Text)
                d31 = d2.Subtract(d1)

                DataGridView1ipd.Rows(i1).Cells(3).Value = (Convert.ToInt32(d31.Days))

                If (DataGridView1ipd.Rows(i1).Cells(3).Value = 0) Then
                    DataGridView1ipd.Rows(i1).Cells(3).Value = 1
                    DataGridView1ipd.Rows(i1).Cells(4).Value = Val(DataGridView1ipd.Rows(i1).Cells(3).Value * DataGridView1ipd.Rows(i1).Cells(2).Value)
                Else
                    DataGridView1ipd.Rows(i1).Cells(4).Value = Val(DataGridView1ipd.Rows(i1).Cells(3).Value * DataGridView1ipd.Rows(i1).Cells(2).Value)
                End If

                roombookamt = Convert.ToDouble(roombookamt) + Val(DataGridView1ipd.Rows(i1).Cells(4).Value)

            End If


        Next i1

    End Sub

    Private Sub txtsearchservice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsearchservice.TextChanged

    End Sub

    ''' <summary>
    ''' Clears reporta, then writes one row for each service row in the grid. The patient and
    ''' hospital header fields repeat on every row.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        Dim i1 As Integer
        ' An empty grid leaves reporta empty, and the report view still opens.
        For i1 = 0 To DataGridView1ipd.Rows.Count - 1
            ' r15 is not written. r17, r24 to r30, r38 and r40 are fixed literals. The fixed
            ' literals sit between the placeholders, so the AddWithValue calls below must stay in
            ' this exact order.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'0',?,?,?,?,?,?,'',0,0,0,0,0,0,?,?,?,?,?,?,?,'0',?,'0',?)", cnt)
            cmd.Parameters.AddWithValue("@r1", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("@r2", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("@r3", homepage.Labeladd2.Text)
            cmd.Parameters.AddWithValue("@r4", Label26.Text)
            cmd.Parameters.AddWithValue("@r5", txtage.Text)
            cmd.Parameters.AddWithValue("@r6", txtgender.Text)
            cmd.Parameters.AddWithValue("@r7", txtadmitdate.Text)
            cmd.Parameters.AddWithValue("@r8", txtaddress.Text)
            cmd.Parameters.AddWithValue("@r9", txtregno.Text)
            cmd.Parameters.AddWithValue("@r10", txtipdno.Text)
            cmd.Parameters.AddWithValue("@r11", txtdoctorconsult.Text)
            cmd.Parameters.AddWithValue("@r12", txtperson.Text)
            cmd.Parameters.AddWithValue("@r13", txtroomname.Text)
            cmd.Parameters.AddWithValue("@r14", txtparentname.Text)
            cmd.Parameters.AddWithValue("@r16", txtpayment.Text)
            ' Grid cell 7 goes to r18, and cells 0 to 4 go to r19 to r23.
            cmd.Parameters.AddWithValue("@r18", Convert.ToString(DataGridView1ipd.Rows(i1).Cells(7).Value))
            cmd.Parameters.AddWithValue("@r19", Convert.ToString(DataGridView1ipd.Rows(i1).Cells(0).Value))
            cmd.Parameters.AddWithValue("@r20", Convert.ToString(DataGridView1ipd.Rows(i1).Cells(1).Value))
            cmd.Parameters.AddWithValue("@r21", Convert.ToString(DataGridView1ipd.Rows(i1).Cells(2).Value))
            cmd.Parameters.AddWithValue("@r22", Convert.ToString(DataGridView1ipd.Rows(i1).Cells(3).Value))
            cmd.Parameters.AddWithValue("@r23", Convert.ToString(DataGridView1ipd.Rows(i1).Cells(4).Value))
            cmd.Parameters.AddWithValue("@r31", Me.txtamounttotal.Text)
            cmd.Parameters.AddWithValue("@r32", Me.txtipdpay.Text)
            cmd.Parameters.AddWithValue("@r33", Me.txtdues.Text)
            cmd.Parameters.AddWithValue("@r34", homepage.lblemailid.Text)
            cmd.Parameters.AddWithValue("@r35", homepage.lblwebsite.Text)
            cmd.Parameters.AddWithValue("@r36", homepage.lblregno.Text)
            cmd.Parameters.AddWithValue("@r37", homepage.lblmobileno1.Text)
            cmd.Parameters.AddWithValue("@r39", Me.txtmanualregno.Text)
            cmd.Parameters.AddWithValue("@r41", homepage.Label2user.Text)
            cmd.ExecuteNonQuery()
        Next
        ' Making the view an owned form keeps it in front of this form and makes it minimize and
        ' close together with it.
        Me.AddOwnedForm(tortanix.ipdserviceview)
        tortanix.ipdserviceview.Show()
    End Sub

    Private Sub GroupBox7_Enter(sender As Object, e As EventArgs) Handles GroupBox7.Enter

    End Sub

    ''' <summary>
    ''' Fills DataGridView4 with the money receipts for the registration number dated between
    ''' DateTimePicker6 and DateTimePicker5.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        DataGridView4.Rows.Clear()
        cmd = New OleDbCommand("select recno,recdate,recamt,type,remarks,bankname,ddchcardno from moneyreceiptamt where regno=? and recdate between ? and ?", cnt)
        cmd.Parameters.AddWithValue("@regno", Val(cmbregno.Text))
        cmd.Parameters.AddWithValue("@fromdate", Me.DateTimePicker6.Value.Date)
        cmd.Parameters.AddWithValue("@todate", Me.DateTimePicker5.Value.Date)
        reader = cmd.ExecuteReader
        While (reader.Read() = True)
            DataGridView4.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6))
        End While
        reader.Close()

        Button5.Hide()
    End Sub

    ''' <summary>
    ''' Sets txtrefundamt to 0, then overwrites it with each matching expamount. Only the last row
    ''' read remains, not a sum; rows of 200 and 300 leave 300.
    ''' </summary>
    Sub refundvoucher()
        txtrefundamt.Text = 0
        cmd = New OleDbCommand("select expamount from voucherhospital where accountregno=?", cnt)
        ' The key comes from column 1 of DataGridView3's current row, the same value CellClick
        ' copies into cmbregno.
        cmd.Parameters.AddWithValue("@accountregno", Val(DataGridView3.CurrentRow.Cells(1).Value))
        reader = cmd.ExecuteReader
        While (reader.Read() = True)
            txtrefundamt.Text = reader(0)
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' cmbregno is set before the loaders run because each of them reads it. refundvoucher runs
    ''' last, just before the totals use txtrefundamt.
    ''' </summary>
    Private Sub DataGridView3_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        Button5.Show()
        cmbregno.Text = DataGridView3.CurrentRow.Cells(1).Value
        txttotalserviceamt.Text = 0
        ipdbilldetails()
        sampleentrydetail()
        medicinebilling()
        advicemedicineshow()
        opdbilldetails()
        refundvoucher()

        ' Service total adds the inpatient, sample, outpatient and medicine amounts; Val treats
        ' blank boxes as 0.
        txttotalserviceamt.Text = Val(txtamounttotal.Text) + Val(txtsampleamt.Text) + Val(txtopdamt.Text) + Val(txtmedicineamt.Text)
        txttotalreceiveamt.Text = Val(Val(txtipdpay.Text) + Val(txtsamplepayment.Text) + Val(txtopdpayment.Text) + Val(txtmedicinepayment.Text) + Val(txtadvancepayreceipt.Text) + Val(txtdischargepay.Text))
        ' Dues are (service total + refund) minus (received + discharge discount). For example,
        ' 5000 + 200 - (4000 + 300) gives 900.
        Me.txtdues.Text = Val(Val(txttotalserviceamt.Text) + Val(txtrefundamt.Text)) - Val(Val(txttotalreceiveamt.Text) + Val(txtdischargedisamt.Text))

        ' When more was received than billed, dues go negative (service 5000 and received 6000,
        ' with no refund or discount, gives -1000) and the label reads "Advance Receive". Both
        ' branches colour the dues red.
        If (Val(txttotalreceiveamt.Text) > Val(txttotalserviceamt.Text)) Then
            MsgBox("< Be Care Full Receive Amt Advance >")
            Me.Label32.Text = "Advance Receive "
            Me.txtdues.ForeColor = Color.Red
            Me.Label32.ForeColor = Color.Red
        Else
            Me.Label32.Text = "Total Balance "
            Me.txtdues.ForeColor = Color.Red
            Me.Label32.ForeColor = Color.Red
        End If

        ' Shows the scanned document named after the registration number, falling back to
        ' nodoc.jpg. PictureBox.Load throws if the fallback file is absent too.
        If (IO.File.Exists(Application.StartupPath & "\patientdoc\" & cmbregno.Text & ".jpg")) Then
            Me.PictureBox1.Load(Application.StartupPath & "\patientdoc\" & cmbregno.Text & ".jpg")
        Else
            Me.PictureBox1.Load(Application.StartupPath & "\patientdoc\nodoc.jpg")
        End If
    End Sub

    Private Sub DataGridView3_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click

        ' Builds a WhatsApp send link from a fixed prefix plus the number in Label25, and a
        ' message with the name, registration number and dues. Only some parts of the message are
        ' percent-encoded. Process.Start hands the link to the system's default handler.
        Process.Start("https://api.whatsapp.com/send?phone=91" + Label25.Text + "&text=Hi%20%20%20'Dear Sir : " + Label26.Text + " ,Reg No : " + cmbregno.Text + " ,Your Dues Amt : " + txtdues.Text + " ,Please Clear Dues Amt And Take Smooth Service , Reguard : " + homepage.Labelcompany.Text + "'%20%F0%9F%91%8B")
    End Sub

End Class
