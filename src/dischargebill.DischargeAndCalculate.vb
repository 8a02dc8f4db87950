' Handles the discharge of an in-patient from this billing form. Button3 checks that a
' registration and a discharge status are chosen, copies the dues and total into the payment
' fields and shows GroupBox4. Button7 fills blank amounts with zero and calls discharge. discharge
' rewrites the dischargebill rows, adds medicine rows, frees the room, marks the service
' discharged, rebuilds the reporta table for the bill report, opens the bill view, logs the action
' and moves the bill number on. Every step goes through the shared cmd command on the cnt
' connection.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Partial Public Class dischargebill
    Inherits System.Windows.Forms.Form


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' A registration number of "0" counts as nothing selected here, while Button7 checks for
        ' an empty one instead.
        If cmbregno.Text = "0" Then
            MsgBox("<-- Please Select Reg No -->")
            cmbregno.Select()

            Exit Sub
        End If

        If cmbpatientstatus.Text = "" Then
            ' The alert is added as an owned form so it stays above this form. Its message label
            ' is set after Show, and the form is reused for each alert.
            AddOwnedForm(massagealert)
            massagealert.Show()
            massagealert.lblalertname.Text = "Please Select Patient Discharge Status"
            cmbpatientstatus.Select()
            Exit Sub
        End If

        txtdues.Text = 0
        ' The dues and grand total are copied into the payment panel's fields so the panel opens
        ' with the current figures.
        txtdues.Text = txtduesamt.Text
        TextBox3.Text = txtamounttotal.Text
        GroupBox4.Show()
        ' Focus goes to the bill number first, so the bill can be numbered before any amounts are
        ' typed.
        txtbillno.Select()



    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click

    End Sub

    ''' <summary>
    ''' The picture box is visible only while the checkbox is ticked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Writes a discharge in a fixed order. Bill rows come first, then medicine rows, the room
    ''' release and the service flag, all inside Try. After that come the report table, the bill
    ''' view, the user log and the next bill number.
    ''' </summary>
    Sub discharge()


        ' If any statement in this block fails, the message is shown and the report, bill view
        ' and log steps after End Try are skipped.
        Try

            ' c and cc index the rows of the two grids saved below.
            Dim c, cc As Integer
            ' Any earlier rows for this registration and register bill number are removed first,
            ' so saving the same discharge again replaces its rows rather than adding copies of
            ' them.
            cmd = New OleDb.OleDbCommand("delete from dischargebill where regnoipd=? and regbillno=?", cnt)
            ' OleDb parameters are bound by position, so the order of the AddWithValue calls must
            ' match the order of the ? marks. The "?" names play no part.
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            cmd.ExecuteNonQuery()
            For c = 0 To DataGridView1.Rows.Count - 1
                ' One row is inserted per DataGridView1 row. It takes 15 parameters, the literal
                ' 1, then 10 more, 25 values in all. Grid cells 0 to 9, 11 and 15 are stored, and
                ' the remaining values come from the form fields, which repeat on every row.
                cmd = New OleDb.OleDbCommand("insert into dischargebill values(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, 1, ?, ?, ?, ?, ?, ?, ?, ?, ?, ? )", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(c).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(c).Cells(1).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(c).Cells(2).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(c).Cells(3).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(c).Cells(4).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(c).Cells(5).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(c).Cells(6).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(c).Cells(7).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(c).Cells(8).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(c).Cells(9).Value))
                cmd.Parameters.AddWithValue("?", DateTimePicker1dischargedate.Text)
                cmd.Parameters.AddWithValue("?", cmbpatientstatus.Text)
                cmd.Parameters.AddWithValue("?", txtcardamt.Text)
                cmd.Parameters.AddWithValue("?", txtcashamt.Text)
                cmd.Parameters.AddWithValue("?", txtadjamt.Text)
                cmd.Parameters.AddWithValue("?", txtroomname.Text)
                cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                cmd.Parameters.AddWithValue("?", lbldischargetime.Text)
                cmd.Parameters.AddWithValue("?", txtbillno.Text)
                cmd.Parameters.AddWithValue("?", cmbsponsarname.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(c).Cells(11).Value))
                cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
                cmd.Parameters.AddWithValue("?", cmbintper.Text)
                cmd.Parameters.AddWithValue("?", txtintamt.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(c).Cells(15).Value))
                cmd.ExecuteNonQuery()
            Next

            ' Medicine rows are keyed by cmbregno and txtipdno. Unlike the bill rows, they have no
            ' delete step before them.
            For cc = 0 To DataGridView1diagnocis.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("insert into dischargemedicine values(?, ?, ?, ?, ?, ?, ?, ?, ?)", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(cc).Cells(1).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(cc).Cells(2).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(cc).Cells(3).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(cc).Cells(4).Value))
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                cmd.Parameters.AddWithValue("?", txtipdno.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(cc).Cells(7).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(cc).Cells(8).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1diagnocis.Rows(cc).Cells(9).Value))
                cmd.ExecuteNonQuery()
            Next


            ' The 0 is joined into the SQL text, so the statement reads booked=0 and frees the
            ' room with the given name.
            cmd = New OleDb.OleDbCommand("update roomname set booked=" & 0 & " where roomname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtroomname.Text)
            cmd.ExecuteNonQuery()

            ' Every ipdservice row for this registration number is marked as discharged with 1.
            cmd = New OleDb.OleDbCommand("update ipdservice set dischargeyesno=" & 1 & " where regnoipd=?", cnt)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.ExecuteNonQuery()


        Catch ex As Exception
            ' Statements that ran before the failure stay in the database, because this code uses
            ' no transaction.
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' reporta is emptied so that it holds only this bill, with one row for each DataGridView1
        ' row.
        cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        Dim ccc As Integer
        For ccc = 0 To DataGridView1.Rows.Count - 1
            ' The column list skips r15 and places r60 between r46 and r47. The 23 leading markers
            ' fill r1 to r14 and r16 to r24. The literal zeros fill r25 to r31 and r36 to r37, and
            ' the last 22 markers fill r38 to r46, r60 and r47 to r58. The zeros in r25 to r31 are
            ' overwritten by the updates below.
            cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r60,r47,r48,r49,r50,r51,r52,r53,r54,r55,r56,r57,r58) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,0,0,0,0,0,0,0,?,?,?,?,0,0,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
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
            cmd.Parameters.AddWithValue("?", txtmobno.Text)
            cmd.Parameters.AddWithValue("?", txtroomname.Text)
            cmd.Parameters.AddWithValue("?", txtparentname.Text)
            ' Val reads the leading number and gives 0 for an empty field, so payment 100, card 50
            ' and cash 25 store "175".
            cmd.Parameters.AddWithValue("?", CStr(Val(txtpayment.Text) + Val(txtcardamt.Text) + Val(txtcashamt.Text)))
            cmd.Parameters.AddWithValue("?", txtreletivename.Text)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(ccc).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(ccc).Cells(1).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(ccc).Cells(2).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(ccc).Cells(3).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(ccc).Cells(4).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(ccc).Cells(5).Value))
            cmd.Parameters.AddWithValue("?", cmbpatientstatus.Text)
            ' The net amount received is total received minus adjustment, so 500 and 20 store
            ' "480".
            cmd.Parameters.AddWithValue("?", CStr(Val(txttotalrec.Text) - Val(txtadjamt.Text)))
            cmd.Parameters.AddWithValue("?", txtdues.Text)
            cmd.Parameters.AddWithValue("?", cmbintper.Text)
            cmd.Parameters.AddWithValue("?", txtintamt.Text)
            cmd.Parameters.AddWithValue("?", txtpreviesreceive.Text)
            cmd.Parameters.AddWithValue("?", txtcashamt.Text)
            cmd.Parameters.AddWithValue("?", txtcardamt.Text)
            cmd.Parameters.AddWithValue("?", txtadjamt.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
            cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
            cmd.Parameters.AddWithValue("?", DateTimePicker1dischargedate.Text)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(ccc).Cells(15).Value))
            cmd.Parameters.AddWithValue("?", txtbillno.Text)
            cmd.Parameters.AddWithValue("?", txtadmittime.Text)
            cmd.Parameters.AddWithValue("?", lbldischargetime.Text)
            cmd.Parameters.AddWithValue("?", txtayushmanopdno.Text)
            cmd.Parameters.AddWithValue("?", cmbsponsarname.Text)
            cmd.Parameters.AddWithValue("?", txtmanualregno.Text)
            ' The receipt code is the four-digit discharge year, the register bill number and the
            ' registration number, joined by slashes. Bill 7 with reg no 42 ends in "/7/42".
            cmd.Parameters.AddWithValue("?", DateTimePicker1dischargedate.Value.ToString("yyyy") & "/" & txtregmaxbillno.Text & "/" & txtregno.Text)
            cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
            cmd.Parameters.AddWithValue("?", Label11.Text)
            cmd.Parameters.AddWithValue("?", txttotaltaxamt.Text)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(ccc).Cells(11).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(ccc).Cells(14).Value))
            cmd.ExecuteNonQuery()
        Next


        ' The seven strings gather columns 0 to 6 of DataGridView2, one value per line, so every
        ' report row can show the whole list.
        Dim a1, a4, a2, a3, a5, a6, a7 As String
        a1 = ""
        a4 = ""
        a2 = ""
        a3 = ""
        a5 = ""
        a6 = ""
        a7 = ""
        Dim cccc As Integer
        For cccc = 0 To DataGridView2.Rows.Count - 1

            ' Each value is followed by a newline, so rows "A" and "B" give "A", newline, "B",
            ' newline. An empty grid leaves the string empty.
            a1 = a1 & DataGridView2.Rows(cccc).Cells(0).Value & vbNewLine

            a4 = a4 & DataGridView2.Rows(cccc).Cells(1).Value & vbNewLine
            a2 = a2 & DataGridView2.Rows(cccc).Cells(2).Value & vbNewLine
            a3 = a3 & DataGridView2.Rows(cccc).Cells(3).Value & vbNewLine
            a5 = a5 & DataGridView2.Rows(cccc).Cells(4).Value & vbNewLine
            a6 = a6 & DataGridView2.Rows(cccc).Cells(5).Value & vbNewLine
            a7 = a7 & DataGridView2.Rows(cccc).Cells(6).Value & vbNewLine
        Next
        ' These updates have no WHERE clause, so every reporta row inserted above gets the same
        ' multi-line text in r25 to r31.
        cmd = New OleDb.OleDbCommand("update reporta set r25=?", cnt)
        cmd.Parameters.AddWithValue("?", a1)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("UPDATE reporta SET r26=?", cnt)
        cmd.Parameters.AddWithValue("?", a4)
        cmd.ExecuteNonQuery()

        cmd = New OleDb.OleDbCommand("UPDATE reporta SET r27=?", cnt)
        cmd.Parameters.AddWithValue("?", a2)
        cmd.ExecuteNonQuery()

        cmd = New OleDb.OleDbCommand("UPDATE reporta SET r28=?", cnt)
        cmd.Parameters.AddWithValue("?", a3)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("UPDATE reporta SET r29=?", cnt)
        cmd.Parameters.AddWithValue("?", a5)
        cmd.ExecuteNonQuery()
        cmd = New OleDb.OleDbCommand("UPDATE reporta SET r30=?", cnt)
        cmd.Parameters.AddWithValue("?", a6)
        cmd.ExecuteNonQuery()

        cmd = New OleDb.OleDbCommand("UPDATE reporta SET r31=?", cnt)
        cmd.Parameters.AddWithValue("?", a7)
        cmd.ExecuteNonQuery()


        ' The chosen format name is put on Label13dis before the bill view opens.
        Label13dis.Text = cmbformatname.Text

        AddOwnedForm(dischargebillview)
        dischargebillview.Show()



        ' The action type and status are fixed literals. The registration number is passed twice,
        ' and the date is written as dd/MM/yyyy.
        cmd = New OleDb.OleDbCommand("insert into userwork values('DISCHARGE','NEW',?,?,?,?,?,?,?,? )", cnt)
        cmd.Parameters.AddWithValue("?", cmbregno.Text)
        cmd.Parameters.AddWithValue("?", DateTimePicker1dischargedate.Text)
        cmd.Parameters.AddWithValue("?", cmbregno.Text)
        cmd.Parameters.AddWithValue("?", txtname.Text)
        cmd.Parameters.AddWithValue("?", txtamounttotal.Text)
        cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
        cmd.Parameters.AddWithValue("?", homepage.lbltime.Text)
        cmd.Parameters.AddWithValue("?", Now.Date.ToString("dd/MM/yyyy"))
        cmd.ExecuteNonQuery()

        ' The bill number was just saved, so this lookup finds those rows. For bill 5, the first
        ' row matches and the field becomes 6. Later rows still hold 5, which no longer equals the
        ' field, so the number goes up by one only.
        cmd = New OleDb.OleDbCommand("select dischargebillno from dischargebill where dischargebillno=?", cnt)
        cmd.Parameters.AddWithValue("?", txtbillno.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            If reader(0) = txtbillno.Text Then
                txtbillno.Text = Val(txtbillno.Text) + 1
            End If

        Loop
        reader.Close()

    End Sub
    ''' <summary>
    ''' Only an empty field or a single space is replaced by "0". Any other text is passed on
    ''' unchanged to the inserts and to Val.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If txtcashamt.Text = "" Or txtcashamt.Text = " " Then

            txtcashamt.Text = "0"
        End If
        If txtcardamt.Text = "" Or txtcardamt.Text = " " Then

            txtcardamt.Text = "0"
        End If
        If txtadjamt.Text = "" Or txtadjamt.Text = " " Then
            txtadjamt.Text = "0"
        End If
        If txtintamt.Text = "" Or txtintamt.Text = " " Then
            txtintamt.Text = "0"
        End If
        ' The registration check runs after the defaults, so amount fields may already have been
        ' set to "0" when it stops.
        If cmbregno.Text = "" Then
            MsgBox("<--- Please Select Reg No. --->")
            Exit Sub
        End If

        ' The grids are cleared after discharge returns, including when its Catch block exited
        ' early.
        discharge()
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView1diagnocis.Rows.Clear()

        GroupBox4.Hide()
        ' The registration box is disabled and cleared, so a second discharge cannot start until
        ' it is enabled again.
        cmbregno.Enabled = False
        cmbregno.Text = ""
        txtbillno.Select()
    End Sub


    ''' <summary>
    ''' Enter moves focus along cmbmode, cmbpaytype, TextBox2, txtcashamt and txtcardamt. Every
    ''' other key is left to the control.
    ''' </summary>
    Private Sub cmbmode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbmode.KeyDown
        If e.KeyCode = Keys.Enter Then

            cmbpaytype.Select()
        Else

        End If
    End Sub

    Private Sub cmbmode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbmode.SelectedIndexChanged

    End Sub

    Private Sub cmbpaytype_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpaytype.KeyDown
        If e.KeyCode = Keys.Enter Then

            TextBox2.Select()
        Else

        End If
    End Sub


    Private Sub cmbpaytype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpaytype.SelectedIndexChanged

    End Sub

    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = Keys.Enter Then

            txtcashamt.Select()
        Else

        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub txtcashamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcashamt.KeyDown
        If e.KeyCode = Keys.Enter Then

            txtcardamt.Select()
        Else

        End If
    End Sub

    Private Sub txtcashamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcashamt.TextChanged
        ' Each edit of the cash amount reruns receiveamtcal, so the received figures follow the
        ' typing.
        receiveamtcal()
    End Sub


End Class
