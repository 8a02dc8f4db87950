' Shows a consolidated inpatient bill for one registration bill and prepares it for printing.
' Choosing a registration number lists that patient's bills. Clicking a bill fills in the patient,
' room, service-charge and receipt details from the registration, roombooking, dischargebill,
' ipdservice and moneyreceiptamt tables, then compares the rebuilt total with the stored discharge
' total. The print button copies the displayed values into the reporta table, one row per service
' line, and opens the print form. The receipt button opens the receipt entry form prefilled with
' the dues. All handlers reuse one command, reader and connection, so each query closes the reader
' after reading so that the next command can run.
Imports System.Data.OleDb
Public Class ipdconsolidatedbill
    ''' <summary>
    ''' These amounts are set back to zero each time a bill is clicked.
    ''' </summary>
    Dim regamt, ipdamt, roombookamt, sampleamt, recamttest, recamtmoney, recamtser, ipdreceamt As Decimal
    Dim autoincrease As Decimal

    Private Sub ipdconsolidatedbill_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The registration date is only displayed; it is filled from the selected registration
        ' row.
        DateTimePicker1reg.Enabled = False
        ' The shared reader may still be open from another form, so it is closed before this query
        ' reuses it.
        reader.Close()
        ' DISTINCT lists each inpatient registration number once, in ascending order.
        cmd = New OleDbCommand("select distinct regnoipd from ipdservice order by regnoipd asc", cnt)
        reader = cmd.ExecuteReader()
        While reader.Read()
            cmbrednoedit.Items.Add(reader(0))
        End While
        reader.Close()


    End Sub

    Private Sub cmbrednoedit_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbrednoedit.SelectedIndexChanged
        DataGridView3regietails.Rows.Clear()
        'SELECTINGCONSTRAINT WITH REGISTRATION FOR DATAGRIDVIEW
        cmd = New OleDbCommand("select regdate,regid,regbillno from registration where regid=" & Val(cmbrednoedit.Text) & " order by regbillno asc", cnt)
        reader = cmd.ExecuteReader()
        While reader.Read()
            ' The columns are date, registration id and bill number; the cell-click handler reads
            ' cells 1 and 2 back.
            Me.DataGridView3regietails.Rows.Add(reader(0), reader(1), reader(2))
        End While

        reader.Close()
    End Sub

    Private Sub DataGridView3regietails_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3regietails.CellClick
        Try
            ' Every field is reset first, so data from the previously clicked bill cannot remain
            ' when a table has no row for this bill.
            txtdiscamt.Text = 0
            txttotaltaxamt.Text = 0
            Me.DataGridView1ipd.Rows.Clear()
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
            ' OleDb parameters are positional, so the bill number must be added before the
            ' registration id to match the two placeholders.
            cmd = New OleDbCommand("select namepatient,age,sex,address1,regid,nameofgroup,paidfee,consltant,manualregno,mob1,regdate,selectgroup,regbillno from registration where regbillno=? and regid=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView3regietails.CurrentRow.Cells(2).Value)
            cmd.Parameters.AddWithValue("?", DataGridView3regietails.CurrentRow.Cells(1).Value)
            reader = cmd.ExecuteReader()
            ' One row is expected; if several match, the last row's values are the ones shown.
            While reader.Read()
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
                DateTimePicker1reg.Text = reader(10)
                ' The registration id also becomes the selected registration number and the IPD
                ' number.
                cmbrednoedit.Text = reader(4)
                txtipdno.Text = reader(4)
                Label9.Text = reader(11)
                txtregmaxbillno.Text = reader(12)
            End While
            reader.Close()
        Catch ex As Exception
            ' The reader is closed so the later queries can still run; after the message the
            ' handler continues with the room query.
            reader.Close()
            MsgBox(ex.Message)
        End Try

        ' This query and the ones after it are outside the Try, so an error here is not caught in
        ' this handler.
        cmd = New OleDbCommand("select dateadmitt,nameofroom,roomcharge,entrytime from roombooking where regbillno=?", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView3regietails.CurrentRow.Cells(2).Value)
        reader = cmd.ExecuteReader()
        While reader.Read()
            txtadmitdate.Text = reader(0)
            txtroomname.Text = reader(1)
            ' The room charge is shown in the bed box.
            txtbed.Text = reader(2)
            lbladmittime.Text = reader(3)
        End While
        reader.Close()

        cmd = New OleDbCommand("select distinct servicename from dischargebill where regbillno=? order by servicename asc ", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView3regietails.CurrentRow.Cells(2).Value)
        reader = cmd.ExecuteReader()
        While reader.Read()

            ' Each distinct service gets one line: column 0 is the service, 2 the rate, 3 the
            ' count and 4 the amount. The zeros are placeholders filled by the loop below.
            Me.DataGridView1ipd.Rows.Add(reader(0), " ", 0, 0, 0)

        End While
        reader.Close()

        For i = 0 To DataGridView1ipd.Rows.Count - 1
            ' The number of dischargebill entries for this service becomes the quantity.
            cmd = New OleDbCommand("select count(servicename) from dischargebill where servicename=? and regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(i).Cells(0).Value)
            cmd.Parameters.AddWithValue("?", DataGridView3regietails.CurrentRow.Cells(2).Value)
            reader = cmd.ExecuteReader()
            While reader.Read()
                DataGridView1ipd.Rows(i).Cells(3).Value = reader(0)

            End While
            reader.Close()

            ' For lines other than bed allowance, the rate is read from chargername and the amount
            ' is rate times count. For example, 3 entries with chargername 200 give an amount of
            ' 600. If the rates differ, the last one read is used.
            cmd = New OleDbCommand("select chargername from dischargebill where servicename=? and regbillno=? and doctocrname<>'Bed-Allow'", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(i).Cells(0).Value)
            cmd.Parameters.AddWithValue("?", DataGridView3regietails.CurrentRow.Cells(2).Value)
            reader = cmd.ExecuteReader()
            While reader.Read()
                DataGridView1ipd.Rows(i).Cells(2).Value = reader(0)
                DataGridView1ipd.Rows(i).Cells(4).Value = Val(DataGridView1ipd.Rows(i).Cells(2).Value) * Val(DataGridView1ipd.Rows(i).Cells(3).Value)
            End While
            reader.Close()


            ' Bed-allowance entries replace the counted values with the stored rate, quantity and
            ' amount.
            cmd = New OleDbCommand("select chargername,qty,amount from dischargebill where servicename=? and regbillno=? and doctocrname='Bed-Allow'", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(i).Cells(0).Value)
            cmd.Parameters.AddWithValue("?", DataGridView3regietails.CurrentRow.Cells(2).Value)
            reader = cmd.ExecuteReader()
            While reader.Read()
                DataGridView1ipd.Rows(i).Cells(2).Value = reader(0)
                DataGridView1ipd.Rows(i).Cells(3).Value = reader(1)
                DataGridView1ipd.Rows(i).Cells(4).Value = reader(2)
            End While
            reader.Close()

            ' This query and the three after it depend only on the bill number, so every pass of
            ' the loop gets the same results. They run only when the bill has at least one service
            ' line.
            cmd = New OleDbCommand("select sum(taxamt) from ipdservice where regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView3regietails.CurrentRow.Cells(2).Value)
            reader = cmd.ExecuteReader()
            While reader.Read()
                txttotaltaxamt.Text = reader(0)
            End While
            reader.Close()

            cmd = New OleDbCommand("select cardamt,cashamt,disamt from dischargebill where regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView3regietails.CurrentRow.Cells(2).Value)
            reader = cmd.ExecuteReader()
            While reader.Read()
                ' The paid amount is the card amount plus the cash amount; the discount is shown
                ' separately.
                txtpay.Text = reader(0) + reader(1)
                txtdiscamt.Text = reader(2)
            End While
            reader.Close()

            ' This stored total of all dischargebill amounts is compared with the rebuilt grid
            ' total at the end.
            cmd = New OleDbCommand("select sum(amount) from dischargebill where regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView3regietails.CurrentRow.Cells(2).Value)
            reader = cmd.ExecuteReader()
            While reader.Read()
                txtdisamtfinal.Text = reader(0)
            End While
            reader.Close()
        Next
        txtamounttotal.Text = 0
        txttotaltaxamt.Text = Val(txttotaltaxamt.Text)
        ' The totals are rebuilt from the grid, starting the tax from the sum read above. Val treats empty
        ' cells as 0.
        For k = 0 To DataGridView1ipd.Rows.Count - 1
            txtamounttotal.Text = Val(txtamounttotal.Text) + Val((Me.DataGridView1ipd.Rows(k).Cells(4).Value))
            ' Column 14 holds per-line tax, which is added on top of the ipdservice tax sum read
            ' in the loop.
            txttotaltaxamt.Text = Val(txttotaltaxamt.Text) + Val((Me.DataGridView1ipd.Rows(k).Cells(14).Value))
        Next
        DataGridView4.Rows.Clear()
        ' The registration number and bill number come from the fields that were just filled from
        ' the registration row.
        cmd = New OleDbCommand("select recno,recdate,balanceamt,type,remarks,bankname,ddchcardno from moneyreceiptamt where regno=?  and regbillno=?", cnt)
        cmd.Parameters.AddWithValue("?", cmbrednoedit.Text)
        cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
        reader = cmd.ExecuteReader()
        While reader.Read()
            Me.DataGridView4.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6))
        End While
        reader.Close()

        cmd = New OleDbCommand("select ipdno,servicedate,receiveamt from ipdservice where regbillno=? and receiveamt>0", cnt)
        cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
        reader = cmd.ExecuteReader()
        While reader.Read()
            ' IPD service rows that carry a received amount are listed as cash adjustments, with
            ' zeros in the remarks, bank and card columns.
            Me.DataGridView4.Rows.Add("IPD NO-" & reader(0), reader(1), reader(2), "CASH ADJ NO-" & reader(0), 0, 0, 0)
        End While
        reader.Close()
        ' Dues equal the grid total minus the paid amount. For example, a total of 2100 with 1500
        ' paid gives 600.
        txtdues.Text = Val(txtamounttotal.Text) - Val(txtpay.Text)
        cmd = New OleDbCommand("select dischargedate from dischargebill where regbillno=?", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView3regietails.CurrentRow.Cells(2).Value)
        reader = cmd.ExecuteReader()
        While reader.Read()
            DateTimePicker1discdate.Text = reader(0)
        End While
        reader.Close()


        ' The two totals can differ when a service's stored amounts do not equal its last rate
        ' times its count. For example, stored amounts of 200, 200 and 250 total 650, while the
        ' grid shows 3 × 250 = 750.
        If (Val(txtdisamtfinal.Text) <> Val(txtamounttotal.Text)) Then
            MsgBox("< Please Check Some Service Charge/Rate ,Open Discharge BIll >")
        End If
    End Sub

    Private Sub DataGridView3regietails_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3regietails.CellContentClick

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The receipt form is made an owned form of this form before it is shown.
        MyBase.AddOwnedForm(receiptentrypathoerp)
        receiptentrypathoerp.Show()
        ' The update button is hidden, so the receipt form is used only to enter a new receipt.
        receiptentrypathoerp.btnupdate.Hide()
        receiptentrypathoerp.txtregno.Text = Me.txtregno.Text
        receiptentrypathoerp.txtpateintname.Text = Me.txtname.Text
        receiptentrypathoerp.txtaddress1.Text = Me.txtaddress.Text
        receiptentrypathoerp.txtmob1.Text = Me.txtmobileno.Text
        ' The current dues become the suggested receipt amount; the cursor is then placed in that
        ' field.
        receiptentrypathoerp.txtamount.Text = Me.txtdues.Text
        receiptentrypathoerp.Label9.Text = "Receipt"
        receiptentrypathoerp.txtregno.Enabled = False
        ' The adjustment number is set to the registration number, and the bill number is passed
        ' so the receipt is tied to this bill.
        receiptentrypathoerp.txtadjustno.Text = receiptentrypathoerp.txtregno.Text
        receiptentrypathoerp.txtmaxbillno.Text = txtregmaxbillno.Text
        receiptentrypathoerp.txtamount.Select()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' reporta is emptied first, so the printed report holds only the lines of this bill.
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For i = 0 To DataGridView1ipd.Rows.Count - 1

            ' The statement lists 51 columns but has only 43 placeholders. The constants fill r24
            ' to r30 and r40. Columns r25 to r30 and r40 are overwritten with the receipt lists
            ' after this loop.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r47,r48,r49,r50,r51,r60) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'',0,0,0,0,0,0,?,?,?,?,?,?,?,?,?,'0',?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            ' The values must be added in the same order as the placeholders, because OleDb binds
            ' them by position.
            cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
            cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtage.Text)
            cmd.Parameters.AddWithValue("?", txtgender.Text)
            cmd.Parameters.AddWithValue("?", txtadmitdate.Text)
            cmd.Parameters.AddWithValue("?", txtaddress.Text)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.Parameters.AddWithValue("?", txtipdno.Text)
            cmd.Parameters.AddWithValue("?", txtdoctorconsult.Text)
            cmd.Parameters.AddWithValue("?", txtmobileno.Text)
            cmd.Parameters.AddWithValue("?", txtroomname.Text)
            cmd.Parameters.AddWithValue("?", txtparentname.Text)
            cmd.Parameters.AddWithValue("?", txtpayment.Text)
            cmd.Parameters.AddWithValue("?", txtcategory.Text)
            ' Appending "" turns an empty cell into an empty string, so no parameter is bound to
            ' Nothing.
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(i).Cells(7).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(i).Cells(0).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(i).Cells(1).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(i).Cells(2).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(i).Cells(3).Value & "")
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(i).Cells(4).Value & "")
            cmd.Parameters.AddWithValue("?", txtamounttotal.Text)
            cmd.Parameters.AddWithValue("?", txtpay.Text)
            cmd.Parameters.AddWithValue("?", txtdues.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
            cmd.Parameters.AddWithValue("?", txtayshmanopdno.Text)
            cmd.Parameters.AddWithValue("?", txtmanualregno.Text)
            cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
            cmd.Parameters.AddWithValue("?", Label31.Text)
            ' The printed bill number joins the four-digit registration year, the bill number and
            ' the registration number. For example, bill 12 of registration 45 gives "yyyy/12/45"
            ' with the year in place of yyyy.
            cmd.Parameters.AddWithValue("?", DateTimePicker1reg.Value.ToString("yyyy") & "/" & txtregmaxbillno.Text & "/" & txtregno.Text)
            cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            cmd.Parameters.AddWithValue("?", DateTimePicker1discdate.Text)
            cmd.Parameters.AddWithValue("?", Label9.Text)
            cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(i).Cells(11).Value & "")
            cmd.Parameters.AddWithValue("?", txttotaltaxamt.Text)
            cmd.Parameters.AddWithValue("?", lbladmittime.Text)
            cmd.Parameters.AddWithValue("?", txtdiscamt.Text)
            cmd.Parameters.AddWithValue("?", lbldischargetime.Text)
            ' The 1-based line number of the service row is stored in r60.
            cmd.Parameters.AddWithValue("?", i + 1)
            cmd.ExecuteNonQuery()
        Next
        Dim recvalue, recdatevalue, recamtvalue, tyemoneyvalue, remarkmoneyvalue, bankmoneyvalue, cardmoneyvalue As String
        recvalue = ""
        recdatevalue = ""
        recamtvalue = ""
        tyemoneyvalue = ""
        remarkmoneyvalue = ""
        bankmoneyvalue = ""
        cardmoneyvalue = ""
        ' Each receipt column is joined into one string with a line break after every receipt. For
        ' example, receipts R1 and R2 give "R1", a line break, "R2" and a final line break.
        For pk = 0 To DataGridView4.Rows.Count - 1
            recvalue = recvalue & DataGridView4.Rows(pk).Cells(0).Value & Chr(13) & Chr(10)
            recdatevalue = recdatevalue & DataGridView4.Rows(pk).Cells(1).Value & Chr(13) & Chr(10)
            recamtvalue = recamtvalue & DataGridView4.Rows(pk).Cells(2).Value & Chr(13) & Chr(10)
            tyemoneyvalue = tyemoneyvalue & DataGridView4.Rows(pk).Cells(3).Value & Chr(13) & Chr(10)
            remarkmoneyvalue = remarkmoneyvalue & DataGridView4.Rows(pk).Cells(4).Value & Chr(13) & Chr(10)
            bankmoneyvalue = bankmoneyvalue & DataGridView4.Rows(pk).Cells(5).Value & Chr(13) & Chr(10)
            cardmoneyvalue = cardmoneyvalue & DataGridView4.Rows(pk).Cells(6).Value & Chr(13) & Chr(10)

        Next
        ' These updates have no WHERE clause, so every service row in reporta gets the same
        ' receipt lists.
        cmd = New OleDbCommand("update reporta set r25=?", cnt)
        cmd.Parameters.AddWithValue("?", recvalue)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r26=?", cnt)
        cmd.Parameters.AddWithValue("?", recdatevalue)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r27=?", cnt)
        cmd.Parameters.AddWithValue("?", recamtvalue)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r28=?", cnt)
        cmd.Parameters.AddWithValue("?", tyemoneyvalue)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r29=?", cnt)
        cmd.Parameters.AddWithValue("?", remarkmoneyvalue)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r30=?", cnt)
        cmd.Parameters.AddWithValue("?", bankmoneyvalue)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("UPDATE reporta SET r40=?", cnt)
        cmd.Parameters.AddWithValue("?", cardmoneyvalue)
        cmd.ExecuteNonQuery()
        ' The label tells the print form which report to show.
        printshow.Label1printshow.Text = "ipdconsolidatedbill"
        MyBase.AddOwnedForm(printshow)
        printshow.Show()
    End Sub


End Class
