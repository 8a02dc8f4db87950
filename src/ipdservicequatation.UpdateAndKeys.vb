' Edits and prints an inpatient service quotation. Pressing Delete in the service grid removes
' that line from the ipdbillquatation table and from the grid, takes its amount and tax off the
' running totals, and loads the line's values back into the entry fields. Button3 writes each grid
' row's line number and the ayushman OPD number back to ipdservice. It then rebuilds the reporta
' scratch table from the header fields, the grid rows and the consultation notes in DataGridView4,
' and opens ipdserviceview over it. Every query reuses the shared connection.cmd on
' connection.cnt, so each command must run before the next one is built. The remaining handlers
' move focus on Enter or switch which controls are enabled.
Imports System.Data.OleDb
Imports System.Math
Partial Public Class ipdservicequatation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On Delete, asks for confirmation before changing anything, then deletes the database row
    ''' before touching the grid. On Up or Down, copies the current row's group (cell 11) into
    ''' txtservicegroup.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1ipd.KeyDown
        If e.KeyCode = Keys.Delete Then
            If MsgBox("DO YOU WANT TO REMOVE : " & DataGridView1ipd.CurrentRow.Cells(0).Value & " ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                ' The user's bill date is kept here because the next line puts the row's service
                ' date (cell 7) into DateTimePicker1, so it can serve as both bounds of the query.
                ' The bill date is put back after the delete runs.
                Dim billdate As Date = DateTimePicker1.Value
                DateTimePicker1.Text = DataGridView1ipd.CurrentRow.Cells(7).Value
                ' Both bounds of the range are the same date value, so only rows stored with that
                ' exact servicedate match, on top of registration, bill number, service name and
                ' line number.
                connection.cmd = New OleDbCommand("delete from ipdbillquatation where servicedate between ? and ? and regnoipd=? and regbillno=? and servicename=? and ascno=?", connection.cnt)
                ' OleDb binds "?" parameters by position, so these Add calls must stay in the same
                ' order as the placeholders in the SQL.
                connection.cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1.Value.Date
                connection.cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1.Value.Date
                ' The registration value comes from the row itself (cell 9), not from txtregno as
                ' in Button3.
                connection.cmd.Parameters.AddWithValue("?", DataGridView1ipd.CurrentRow.Cells(9).Value)
                connection.cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
                connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1ipd.CurrentRow.Cells(0).Value)
                ' The line number (cell 12) keeps a second line of the same service and day.
                connection.cmd.Parameters.AddWithValue("?", Val("" & DataGridView1ipd.CurrentRow.Cells(12).Value))
                connection.cmd.ExecuteNonQuery()
                DateTimePicker1.Value = billdate
                ' The loop only finds the current row, so its amount (cell 4) is subtracted once.
                ' For example, a total of 1500 with a 300 line becomes 1200.
                For i = 0 To DataGridView1ipd.Rows.Count - 1
                    If i = DataGridView1ipd.CurrentRow.Index Then txtamounttotal.Text = Val(txtamounttotal.Text) - DataGridView1ipd.Rows(i).Cells(4).Value
                Next
                ' The deleted line's values are copied into the entry fields so they can be
                ' corrected and added again. This has to happen before the Remove below, because
                ' CurrentRow moves to another row once the row is gone.
                cmbservicename.Text = DataGridView1ipd.CurrentRow.Cells(0).Value
                cmbdoctorcons.Text = DataGridView1ipd.CurrentRow.Cells(1).Value
                txtcharge.Text = DataGridView1ipd.CurrentRow.Cells(2).Value
                txtqty.Text = DataGridView1ipd.CurrentRow.Cells(3).Value
                txtamount.Text = DataGridView1ipd.CurrentRow.Cells(4).Value
                datetimepickerservicedt.Text = (DataGridView1ipd.CurrentRow.Cells(7).Value)
                txtrecamt.Text = DataGridView1ipd.CurrentRow.Cells(10).Value ' recamt
                ' Val turns an empty tax cell into 0, so a line with no tax leaves the tax total
                ' unchanged.
                txttotaltaxamt.Text = Val(txttotaltaxamt.Text) - Val(DataGridView1ipd.CurrentRow.Cells(14).Value)
                DataGridView1ipd.Rows.Remove(DataGridView1ipd.CurrentRow)
            Else
            End If
        End If
        If e.KeyCode = Keys.Down Then
            txtservicegroup.Text = DataGridView1ipd.CurrentRow.Cells(11).Value
        End If
        If e.KeyCode = Keys.Up Then
            txtservicegroup.Text = DataGridView1ipd.CurrentRow.Cells(11).Value
        End If
    End Sub

    ''' <summary>
    ''' Prepares and shows the printable bill. The line order and OPD number are saved first, then
    ''' reporta is cleared and refilled with one row per grid line, then the note columns are filled
    ''' across all rows, and only then is the viewer opened.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        For i = 0 To DataGridView1ipd.Rows.Count - 1
            ' Stores each row's line number (cell 12) as ascno on the ipdservice rows with the
            ' same registration, bill number and service name.
            connection.cmd = New OleDbCommand("update ipdservice set ascno=? where regnoipd=? and regbillno=? and servicename=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", DataGridView1ipd.Rows(i).Cells(12).Value)
            connection.cmd.Parameters.AddWithValue("?", txtregno.Text)
            connection.cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1ipd.Rows(i).Cells(0).Value)
            connection.cmd.ExecuteNonQuery()
        Next
        ' The "ipdservice_date_group" format skips the ipdserviceedit call; every other format
        ' runs it.
        If cmbformatname.Text = "ipdservice_date_group" Then
        Else
            ipdserviceedit()
        End If
        'ends for updateing service date

        connection.cmd = New OleDbCommand("update ipdservice set ayushmanopdno=? where regnoipd=? and regbillno=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", txtayshmanopdno.Text)
        connection.cmd.Parameters.AddWithValue("?", txtregno.Text)
        connection.cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
        connection.cmd.ExecuteNonQuery()
        ' Emptying reporta first means the viewer sees only the rows inserted below for this bill.
        connection.cmd = New OleDbCommand("delete from reporta", connection.cnt)
        connection.cmd.ExecuteNonQuery()

        For j = 0 To DataGridView1ipd.Rows.Count - 1
            ' There are 39 placeholders, bound in order to r1–r14, r16–r23, r31–r39 and r41–r48.
            ' r24 gets an empty string, and r25–r30 and r40 get zero placeholders that the note
            ' updates overwrite later. r60 gets the 1-based row number (j + 1) to keep print
            ' order.
            connection.cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29,r30,r31,r32,r33,r34,r35,r36,r37,r38,r39,r40,r41,r42,r43,r44,r45,r46,r47,r48,r60) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'',0,0,0,0,0,0,?,?,?,?,?,?,?,?,?,'0',?,?,?,?,?,?,?,?," & j + 1 & ")", connection.cnt)
            ' Company, patient and payment header fields are repeated on every report row, because
            ' each reporta row stands alone.
            connection.cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
            connection.cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
            connection.cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            connection.cmd.Parameters.AddWithValue("?", txtage.Text)
            connection.cmd.Parameters.AddWithValue("?", txtgender.Text)
            connection.cmd.Parameters.AddWithValue("?", txtadmitdate.Text)
            connection.cmd.Parameters.AddWithValue("?", txtaddress.Text)
            connection.cmd.Parameters.AddWithValue("?", txtregno.Text)
            connection.cmd.Parameters.AddWithValue("?", txtipdno.Text)
            connection.cmd.Parameters.AddWithValue("?", txtdoctorconsult.Text)
            connection.cmd.Parameters.AddWithValue("?", txtmobileno.Text)
            connection.cmd.Parameters.AddWithValue("?", txtroomname.Text)
            connection.cmd.Parameters.AddWithValue("?", txtparentname.Text)
            connection.cmd.Parameters.AddWithValue("?", txtpayment.Text)
            connection.cmd.Parameters.AddWithValue("?", txtcategory.Text)
            ' The per-line values are service date, service name, doctor, charge, quantity and
            ' amount (cells 7, 0, 1, 2, 3, 4), going to r18–r23. Prefixing "" turns an empty cell
            ' into an empty string.
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1ipd.Rows(j).Cells(7).Value)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1ipd.Rows(j).Cells(0).Value)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1ipd.Rows(j).Cells(1).Value)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1ipd.Rows(j).Cells(2).Value)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1ipd.Rows(j).Cells(3).Value)
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1ipd.Rows(j).Cells(4).Value)
            connection.cmd.Parameters.AddWithValue("?", txtamounttotal.Text)
            connection.cmd.Parameters.AddWithValue("?", txtpay.Text)
            connection.cmd.Parameters.AddWithValue("?", txtdues.Text)
            connection.cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
            connection.cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
            connection.cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
            connection.cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
            connection.cmd.Parameters.AddWithValue("?", txtayshmanopdno.Text)
            connection.cmd.Parameters.AddWithValue("?", txtmanualregno.Text)
            connection.cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
            connection.cmd.Parameters.AddWithValue("?", Label31.Text)
            ' Builds the bill number as year/bill number/registration. For example, bill 15 and
            ' registration 402 give "<year>/15/402", with the year taken from DateTimePicker1.
            connection.cmd.Parameters.AddWithValue("?", DateTimePicker1.Value.ToString("yyyy") + "/" + txtregmaxbillno.Text + "/" + txtregno.Text)
            connection.cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            connection.cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
            connection.cmd.Parameters.AddWithValue("?", Label9.Text)
            ' r47 holds the line's group (cell 11) and r48 the bill's total tax.
            connection.cmd.Parameters.AddWithValue("?", "" & DataGridView1ipd.Rows(j).Cells(11).Value)
            connection.cmd.Parameters.AddWithValue("?", txttotaltaxamt.Text)
            connection.cmd.ExecuteNonQuery()
        Next
        'for consult//////doct

        Dim daignosis As String = ""
        Dim doctordetails As String = ""
        Dim rxrename As String = ""
        Dim advice As String = ""
        Dim pathology As String = ""
        Dim radiology As String = ""
        Dim systemicexamination As String = ""
        ' Each column of DataGridView4 is joined into one text with a CR LF after every row. Two
        ' rows "a" and "b" give "a", newline, "b", newline. With no rows, each text stays empty.
        For i = 0 To DataGridView4.Rows.Count - 1
            daignosis = daignosis & DataGridView4.Rows(i).Cells(0).Value & Chr(13) & Chr(10)
            doctordetails = doctordetails & DataGridView4.Rows(i).Cells(1).Value & Chr(13) & Chr(10)
            rxrename = rxrename & DataGridView4.Rows(i).Cells(2).Value & Chr(13) & Chr(10)
            advice = advice & DataGridView4.Rows(i).Cells(3).Value & Chr(13) & Chr(10)
            pathology = pathology & DataGridView4.Rows(i).Cells(4).Value & Chr(13) & Chr(10)
            radiology = radiology & DataGridView4.Rows(i).Cells(5).Value & Chr(13) & Chr(10)
            systemicexamination = systemicexamination & DataGridView4.Rows(i).Cells(6).Value & Chr(13) & Chr(10)
        Next

        ' These updates have no WHERE clause, so every reporta row gets the same note text. They
        ' must run after the insert loop, or the new rows would keep the zero placeholders.
        connection.cmd = New OleDbCommand("update reporta set r25=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", daignosis)
        connection.cmd.ExecuteNonQuery()

        connection.cmd = New OleDbCommand("UPDATE reporta SET r26=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", doctordetails)
        connection.cmd.ExecuteNonQuery()

        connection.cmd = New OleDbCommand("UPDATE reporta SET r27=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", rxrename)
        connection.cmd.ExecuteNonQuery()
        connection.cmd = New OleDbCommand("UPDATE reporta SET r28=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", advice)
        connection.cmd.ExecuteNonQuery()
        connection.cmd = New OleDbCommand("UPDATE reporta SET r29=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", pathology)
        connection.cmd.ExecuteNonQuery()
        connection.cmd = New OleDbCommand("UPDATE reporta SET r30=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", radiology)
        connection.cmd.ExecuteNonQuery()

        connection.cmd = New OleDbCommand("UPDATE reporta SET r40=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", systemicexamination)
        connection.cmd.ExecuteNonQuery()

        ipdservice.cmbformatname.Text = cmbformatname.Text ' FORMAT SELECT IN NEXT FORM

        ' Making the viewer an owned form keeps it above this form and ties its minimizing and
        ' closing to this form.
        Me.AddOwnedForm(ipdserviceview)
        ipdserviceview.Show()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Enter in the received-amount box jumps straight to Button5 instead of the next tab stop.
    ''' </summary>
    Private Sub txtrecamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrecamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button5.Select()
        End If
    End Sub

    Private Sub txtrecamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrecamt.TextChanged

    End Sub

    ''' <summary>
    ''' CheckBox4 shows PictureBox1 while checked and hides it otherwise.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Sending a Tab key stroke on Enter moves focus to the next control in tab order. The same
    ''' pattern is repeated in the handlers below through txtpayment.
    ''' </summary>
    Private Sub txtadmitdate_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub txtadmitdate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtaddress_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtaddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddress.TextChanged

    End Sub


    Private Sub txtregno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtregno.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtregno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtregno.TextChanged

    End Sub

    Private Sub txtipdno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtipdno.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtipdno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtipdno.TextChanged

    End Sub

    Private Sub txtdoctorconsult_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdoctorconsult.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtdoctorconsult_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdoctorconsult.TextChanged

    End Sub

    Private Sub txtperson_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtperson.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub txtperson_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtperson.TextChanged

    End Sub

    Private Sub txtroomname_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtroomname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub txtroomname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtroomname.TextChanged

    End Sub

    Private Sub txtbed_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbed.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtbed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbed.TextChanged

    End Sub

    Private Sub txtparentname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtparentname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub txtparentname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtparentname.TextChanged

    End Sub

    Private Sub txtpayment_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpayment.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtpayment_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpayment.TextChanged

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' Exactly one of the two registration combos is enabled at a time, and focus moves to
    ''' whichever one becomes active.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked Then
            cmbrednoedit.Enabled = True
            cmbregno.Enabled = False
            cmbrednoedit.Select()
        Else
            cmbrednoedit.Enabled = False
            cmbregno.Enabled = True
            cmbregno.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter reloads the chosen bill through ipdserviceedit and then puts the cursor in the service
    ''' name. Picking from the list already triggers the handler below, so choosing an item and then
    ''' pressing Enter calls ipdserviceedit twice.
    ''' </summary>
    Private Sub cmbrednoedit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbrednoedit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ipdserviceedit()
            cmbservicename.Select()
        End If
    End Sub

    ''' <summary>
    ''' Any change of selection reloads the bill at once.
    ''' </summary>
    Private Sub cmbrednoedit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrednoedit.SelectedIndexChanged
        ipdserviceedit()
    End Sub
End Class
