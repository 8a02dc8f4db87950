' Drives a form that finds a completed test report, shows the patient's registration details and
' outstanding balance, deletes a report together with its detail rows, and fills a print table for
' a preview form. Every query runs on the shared connection cnt through the class-level cmd and
' reader, and each handler closes its reader before the next command reuses them. Choosing a
' number in cmbregno loads the saved report header and its detail grid. Choosing an ID in
' cmbidnumber reloads the patient fields from registration and recomputes the balance.
' reportdoneprint reads whatever the controls hold at that moment, so it reflects the last load or
' edit, and many of the remaining handlers turn Enter into Tab to walk the fields.
Imports System.Data.OleDb
Partial Public Class testdonereport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the patient fields from the registration row whose regid equals the chosen ID, then
    ''' shows a balance: the total booked net amount for that ID minus the total receipts recorded
    ''' under the patient's name. Val reads only the leading number of the text, so "12" and "12 A"
    ''' both look up 12, and text with no leading digits looks up 0.
    ''' </summary>
    Private Sub cmbidnumber_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbidnumber.SelectedIndexChanged
        Try
            groupparyinfo1.Show()

            cmd = New OleDbCommand("select * from registration where regid=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(cmbidnumber.Text))
            reader = cmd.ExecuteReader
            ' Columns are read by position, so these indexes depend on the registration table's
            ' column order. If several rows match, the last row's values remain. If none match,
            ' the controls keep their previous contents, and that includes txtname, which the
            ' receipt query below uses.
            Do While reader.Read
                txtname.Text = reader.Item(5) & ""
                txtaddress1.Text = reader.Item(8) & ""
                txtcity.Text = reader.Item(9) & ""
                txtstate.Text = reader.Item(10) & ""
                txtmob1.Text = reader.Item(12) & ""
                txtnameofrelation.Text = reader.Item(7) & ""
                ' Appending "" turns a NULL column into empty text, so the balance step still runs.
                datetimetxtdateofbirth.Text = reader.Item(15)
                txtage.Text = reader.Item(16) & ""
                cmbgender.Text = reader.Item(17) & ""
                txtheight.Text = reader.Item(18) & ""
                txtweight.Text = reader.Item(19) & ""
                txtpaidfee.Text = reader.Item(21) & ""
            Loop
            reader.Close()

            Try
                ' r and r1 are Double, so the Double from Val keeps its fractional part through
                ' the subtraction.
                Dim r, r1 As Double
                r = 0
                ' SUM over no matching rows returns NULL rather than 0, and the IsDBNull check
                ' handles that case by leaving r at 0.
                cmd = New OleDbCommand("select sum(netamt) from testbooking where idnumber=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(cmbidnumber.Text))
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    r = Val(reader.Item(0))
                End If
                reader.Close()

                r1 = 0
                ' Receipts are matched by patient name, not by ID, so this query depends on
                ' txtname having just been set by the loop above. Receipts of every patient with
                ' that same name are added into r1.
                cmd = New OleDbCommand("select sum(recamt) from moneyreceiptamt where pateintname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                reader = cmd.ExecuteReader
                reader.Read()
                If IsDBNull(reader.Item(0)) = True Then
                Else
                    r1 = Val(reader.Item(0))
                End If
                reader.Close()
                ' Example: bookings totalling 1500 and receipts totalling 1000 give 500. With no
                ' receipts, r1 stays 0 and the full 1500 shows. The Double result is turned into
                ' text for this box, which here holds the outstanding balance.
                txtroomno.Text = Val(r) - Val(r1)

            Catch ex As Exception
                ' A failure in the balance step is reported here, and the patient fields already
                ' filled stay on screen.
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception
            ' Closes the shared reader if the failure came partway through the registration loop,
            ' so it is not left open for the next command on cnt.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' F3 opens a lookup grid that lists every testdonereport row, and Enter moves on like Tab.
    ''' </summary>
    Private Sub cmbreportregno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregno.KeyDown
        If e.KeyCode = Keys.F3 Then
            groupregno.Show()
            lblregno.Text = ""

            ' Clearing first means that pressing F3 twice does not list each report twice.
            DataGridView1regno.Rows.Clear()

            cmd = New OleDbCommand("select * from testdonereport", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Six columns of each row are copied by position, so the grid's column order must
                ' match table positions 0, 6, 2, 10, 7 and 8.
                DataGridView1regno.Rows.Add(reader.Item(0), reader.Item(6), reader.Item(2), reader.Item(10), reader.Item(7), reader.Item(8))
            Loop
            reader.Close()
            DataGridView1regno.Select()

        End If
        ' Runs for every key, not only F3 or Enter. KeyDown fires before the keystroke changes the
        ' text, so TXTREGNO receives the text as it was before this key.
        TXTREGNO.Text = cmbregno.Text
        If e.KeyCode = Keys.Enter Then
            If cmbregno.Text = TXTREGNO.Text Then
                cmbregno.Select()
            Else
                MsgBox("NO MATCH REG NO")
                Exit Sub
            End If
            ' Sent after the Select call, so the Tab moves from cmbregno to the next control in
            ' tab order.
            SendKeys.Send("{tab}")
        End If

    End Sub

    ''' <summary>
    ''' Selecting a report number switches the buttons to edit and delete mode. It then loads the
    ''' report's single row into the header controls and finally loads that report's detail rows
    ''' into the grid.
    ''' </summary>
    Private Sub cmbreportregno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbregno.SelectedIndexChanged
        btndone.Hide()
        BTNEDIT.Show()
        BTNDELETE.Show()
        Button1.Hide()
        Try
            Dim ds As New DataSet

            Dim sql1 As String = "select * from testdonereport where reportregno=?"

            Dim da As New OleDbDataAdapter(sql1, cnt)
            ' OleDb binds parameters by position, so the single ? takes this one value: the
            ' numeric part of cmbregno's text.
            da.SelectCommand.Parameters.AddWithValue("?", Val(cmbregno.Text))

            ' This Dim cmd is scoped to the Try block and hides the class-level cmd only inside
            ' it. The second Try below uses the class-level command again.
            Dim cmd As New OleDbCommandBuilder(da)
            da.Fill(ds, "testdonereport")

            ' Rows(0) assumes at least one match. With none, it throws, the catch shows the
            ' message, and the controls not yet assigned keep their earlier values. Positions 0 to
            ' 28 are read in order, so this list must follow the table's column order.
            cmbregno.Text = ds.Tables(0).Rows(0).Item(0)
            cmbidnumber.Text = ds.Tables(0).Rows(0).Item(1)
            DateTimePicker1reportdate.Text = ds.Tables(0).Rows(0).Item(2)
            MaskedTextimetime.Text = ds.Tables(0).Rows(0).Item(3)

            cmbdoctorname.Text = ds.Tables(0).Rows(0).Item(4)
            txtremarks1.Text = ds.Tables(0).Rows(0).Item(5)
            txtname.Text = ds.Tables(0).Rows(0).Item(6)
            txtaddress1.Text = ds.Tables(0).Rows(0).Item(7)
            txtcity.Text = ds.Tables(0).Rows(0).Item(8)
            txtstate.Text = ds.Tables(0).Rows(0).Item(9)
            txtmob1.Text = ds.Tables(0).Rows(0).Item(10)
            txtnameofrelation.Text = ds.Tables(0).Rows(0).Item(11)
            datetimetxtdateofbirth.Text = ds.Tables(0).Rows(0).Item(12)
            txtage.Text = ds.Tables(0).Rows(0).Item(13)
            cmbgender.Text = ds.Tables(0).Rows(0).Item(14)
            txtheight.Text = ds.Tables(0).Rows(0).Item(15)
            txtweight.Text = ds.Tables(0).Rows(0).Item(16)
            txtmail.Text = ds.Tables(0).Rows(0).Item(17)
            txtpaidfee.Text = ds.Tables(0).Rows(0).Item(18)
            ' Position 19 goes back into txtroomno, the same box the ID handler fills with the
            ' computed balance.
            txtroomno.Text = ds.Tables(0).Rows(0).Item(19)

            cmbtestname.Text = ds.Tables(0).Rows(0).Item(20)
            txttestid.Text = ds.Tables(0).Rows(0).Item(21)

            cmbgroup.Text = ds.Tables(0).Rows(0).Item(22)
            txtcode.Text = ds.Tables(0).Rows(0).Item(23)
            txttestcharge.Text = ds.Tables(0).Rows(0).Item(24)
            cmbtax.Text = ds.Tables(0).Rows(0).Item(25)
            txtnetcost.Text = ds.Tables(0).Rows(0).Item(26)
            cmbnameof.Text = ds.Tables(0).Rows(0).Item(27)
            cmbpersonname.Text = ds.Tables(0).Rows(0).Item(28)
            cmbregno.Select()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Runs even when the header load failed, and uses whatever cmbregno holds by then.
        Try

            ' Cleared first, so rows from the previously shown report do not stay next to the new
            ' ones.
            MaskedTextimetime.Rows.Clear()
            cmd = New OleDbCommand("select * from testdeonedetail where testdonreg=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(cmbregno.Text))
            reader = cmd.ExecuteReader
            Do While reader.Read
                MaskedTextimetime.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3))
            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached to a control with AddHandler. The same
    ''' holds for the other txtfillresult handlers and the report-date KeyDown and ValueChanged
    ''' handlers.
    ''' </summary>
    Private Sub txtfillresult1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ' Enter is turned into a Tab keystroke, which moves focus to the next control in tab
            ' order. The other KeyDown handlers repeat this, so Enter steps through the form field
            ' by field.
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' After a Yes to the prompt, removes the report's detail rows and then the report row, both
    ''' keyed on the numeric part of cmbregno. It then resets the patient fields to placeholder
    ''' values and advances cmbregno by one. Any other answer does nothing.
    ''' </summary>
    Private Sub BTNDELETE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNDELETE.Click
        If MsgBox("S U C C E S S - U P D A T E", vbYesNo + vbInformation) = vbYes Then
            Try
                ' Detail rows are deleted first, so no testdeonedetail row is left with a
                ' testdonreg whose report is gone. The two deletes run as separate statements, so
                ' an error on the second leaves the details deleted and the report row still
                ' present.
                cmd = New OleDbCommand("delete from testdeonedetail where testdonreg=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(cmbregno.Text))
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete from testdonereport where reportregno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(cmbregno.Text))
                cmd.ExecuteNonQuery()

                txtname.Text = "NO ANY"
                txtaddress1.Text = "NO ANY"
                txtcity.Text = "NO ANY"
                txtstate.Text = "NO ANY"
                txtmob1.Text = "NO ANY"
                txtnameofrelation.Text = "NO ANY"
                txtage.Text = "NO ANY"
                cmbgender.Text = "MALE"
                txtheight.Text = "0.00"
                txtweight.Text = "0.00"
                txtpaidfee.Text = "0.00"
                cmbnameof.Text = "0"

                ' Empties the detail grid so that a print made after the delete has no rows from
                ' the removed report.
                MaskedTextimetime.Rows.Clear()

                ' Val turns the text into a number before adding, so "41" becomes 42 and text with
                ' no leading digits becomes 1.
                cmbregno.Text = Val(cmbregno.Text) + Val(1)
                cmbregno.Focus()
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
        Else
        End If
    End Sub

    ''' <summary>
    ''' TXTREGNO is overwritten from cmbregno on every key pressed there, so text typed here lasts
    ''' only until then. Its value is what reportdoneprint stores in r6.
    ''' </summary>
    Private Sub TXTREGNO_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXTREGNO.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXTREGNO.TextChanged

    End Sub
    ''' <summary>
    ''' Rebuilds the reporta table from the form and then opens the preview as an owned window. It
    ''' writes one row per grid row, and each row carries the same header fields plus that row's
    ''' first three cells. Everything reporta held before is deleted first, so it ends up holding
    ''' only the current report.
    ''' </summary>
    Public Sub reportdoneprint()
        cmd = New OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()

        For a As Integer = 0 To MaskedTextimetime.Rows.Count - 1
            ' Parameters bind by position, so the twenty AddWithValue calls below must stay in the
            ' same order as the columns r1 to r14, r16 to r18 and r58 to r60. A new column needs
            ' its value inserted at the matching point, and r15 and r19 to r57 are not set here.
            cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r58,r59,r60) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            ' Val stores a number: an age of "35 yrs" becomes 35, and "NO ANY" left by the delete
            ' handler becomes 0.
            cmd.Parameters.AddWithValue("?", Val(txtage.Text))
            cmd.Parameters.AddWithValue("?", cmbgender.Text)
            ' Dates are stored as the picker's display text, so their form follows the picker's
            ' Format setting and the current culture.
            cmd.Parameters.AddWithValue("?", datetimetxtdateofbirth.Text)
            cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
            cmd.Parameters.AddWithValue("?", TXTREGNO.Text)
            cmd.Parameters.AddWithValue("?", DateTimePicker1reportdate.Text)
            cmd.Parameters.AddWithValue("?", cmbdoctorname.Text)
            ' This is the balance text from txtroomno, passed unchanged.
            cmd.Parameters.AddWithValue("?", txtroomno.Text)
            ' Val stops at the first character it cannot read, so "1,200" is stored as 1,
            ' "1200.50" as 1200.5 and the reset value "0.00" as 0.
            cmd.Parameters.AddWithValue("?", Val(txtpaidfee.Text))
            cmd.Parameters.AddWithValue("?", cmbnameof.Text)
            cmd.Parameters.AddWithValue("?", cmbtestname.Text)
            cmd.Parameters.AddWithValue("?", cmbgroup.Text)
            ' Convert.ToString returns an empty string for a cell whose value is Nothing, so a
            ' blank cell inserts empty text instead of throwing.
            cmd.Parameters.AddWithValue("?", Convert.ToString(MaskedTextimetime.Rows(a).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(MaskedTextimetime.Rows(a).Cells(1).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(MaskedTextimetime.Rows(a).Cells(2).Value))
            cmd.Parameters.AddWithValue("?", txtremarks1.Text)
            cmd.Parameters.AddWithValue("?", txtname1.Text)
            cmd.Parameters.AddWithValue("?", txtadd1.Text)
            cmd.Parameters.AddWithValue("?", txtadd2.Text)
            cmd.ExecuteNonQuery()

        Next
        ' As an owned form, the preview stays above this form and minimizes or closes with it. It
        ' opens only after every insert has run. With no grid rows the loop does not run, and
        ' reporta is left empty when the preview opens.
        AddOwnedForm(testreportdoneprintpreview)
        testreportdoneprintpreview.Show()

    End Sub
    Private Sub DateTimePicker1reportdate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub DateTimePicker1reportdate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbdoctorname_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbdoctorname.GotFocus
        ' Opening the list on focus shows the doctor choices as soon as the user tabs in, which
        ' fits the Enter-to-Tab movement through the form.
        Me.cmbdoctorname.DroppedDown = True
    End Sub

    Private Sub cmbdoctorname_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbdoctorname.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbdoctorname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbdoctorname.SelectedIndexChanged

    End Sub

    Private Sub cmbpersonname_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbpersonname.GotFocus
        ' Drops the list open on focus in the same way, here for the person names.
        Me.cmbpersonname.DroppedDown = True
    End Sub

    Private Sub cmbpersonname_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpersonname.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbpersonname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpersonname.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The remarks text is copied into r18 of every printed row.
    ''' </summary>
    Private Sub txtremarks1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtremarks1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtremarks1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtremarks1.TextChanged

    End Sub

    ''' <summary>
    ''' Besides going to r1 of the print table, txtname's text is the key the balance step uses to
    ''' find receipts.
    ''' </summary>
    Private Sub txtname_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtname.TextChanged

    End Sub

    Private Sub txtaddress1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaddress1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If


    End Sub

    Private Sub txtaddress1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddress1.TextChanged

    End Sub

    Private Sub txtcity_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcity.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub txtcity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcity.TextChanged

    End Sub

    Private Sub txtstate_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtstate.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If


    End Sub

    Private Sub txtstate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtstate.TextChanged

    End Sub

    Private Sub txtmob1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmob1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub txtmob1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmob1.TextChanged

    End Sub

    Private Sub txtnameofrelation_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtnameofrelation.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtnameofrelation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtnameofrelation.TextChanged

    End Sub

    Private Sub datetimetxtdateofbirth_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datetimetxtdateofbirth.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub datetimetxtdateofbirth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datetimetxtdateofbirth.ValueChanged

    End Sub

    ''' <summary>
    ''' The delete handler resets this box to "NO ANY". When printed through Val, that value gives
    ''' 0.
    ''' </summary>
    Private Sub txtage_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtage.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub txtage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtage.TextChanged

    End Sub

    ''' <summary>
    ''' The delete handler resets this combo to "MALE", and its text is printed as r3.
    ''' </summary>
    Private Sub cmbgender_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgender.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If


    End Sub

    Private Sub cmbgender_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbgender.SelectedIndexChanged

    End Sub

    Private Sub txtheight_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtheight.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If


    End Sub

    Private Sub txtheight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtheight.TextChanged

    End Sub

    Private Sub txtweight_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtweight.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If


    End Sub

    Private Sub txtweight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtweight.TextChanged

    End Sub

    Private Sub txtmail_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmail.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub txtmail_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmail.TextChanged

    End Sub

    ''' <summary>
    ''' The delete handler resets this to "0.00". It is printed as a number through Val, so only its
    ''' leading numeric part counts.
    ''' </summary>
    Private Sub txtpaidfee_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpaidfee.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If


    End Sub

    Private Sub txtpaidfee_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpaidfee.TextChanged

    End Sub

    ''' <summary>
    ''' Holds the balance that the ID handler computes, and reportdoneprint sends its text unchanged
    ''' as r9.
    ''' </summary>
    Private Sub txtroomno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtroomno.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If


    End Sub

    Private Sub txtroomno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtroomno.TextChanged

    End Sub

    Private Sub cmbgroup_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgroup.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If


    End Sub

    Private Sub cmbgroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbgroup.SelectedIndexChanged

    End Sub

    Private Sub txttestid_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttestid.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub txttestid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttestid.TextChanged

    End Sub

    Private Sub txtcode_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcode.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If


    End Sub

    Private Sub txtcode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcode.TextChanged

    End Sub

    Private Sub txttestcharge_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttestcharge.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub txttestcharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttestcharge.TextChanged

    End Sub

    Private Sub cmbtax_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtax.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If


    End Sub

    Private Sub cmbtax_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtax.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Loaded from position 26 of the report row but not written to the print table.
    ''' </summary>
    Private Sub txtnetcost_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtnetcost.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If


    End Sub

    Private Sub txtnetcost_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtnetcost.TextChanged

    End Sub

    ''' <summary>
    ''' Printed as r11, and reset to "0" by the delete handler.
    ''' </summary>
    Private Sub cmbnameof_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbnameof.KeyDown
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If


    End Sub

    Private Sub cmbnameof_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbnameof.SelectedIndexChanged

    End Sub

    Private Sub txtfillresult2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult4_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult5_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult6_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult7_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult8_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult9_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult10_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult11_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult12_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult13_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult14_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
