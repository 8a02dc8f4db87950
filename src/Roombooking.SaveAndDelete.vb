' Handles the room booking form's save, load and delete actions against an OleDb database reached
' through the shared connection object. Saving checks that a registration number is given, that
' the room is free and that the patient has no discharge bill. It then inserts a roombooking row,
' marks the room as booked, can fill the reporta table for a printed slip, and resets the form for
' the next entry. Choosing an existing IPD entry loads its row back into the same controls and
' switches the form to edit/delete mode. Deleting first refuses if discharge or ipdservice rows
' exist for the bill, then removes the booking and frees the room.
Imports System.Data.OleDb
Partial Public Class Roombooking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hidden while a new entry is typed and shown when an existing IPD entry is loaded.
    ''' </summary>
    Friend WithEvents groupparyinfo1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtroomno As System.Windows.Forms.TextBox
    Friend WithEvents txtmail As System.Windows.Forms.TextBox
    Friend WithEvents txtmob1 As System.Windows.Forms.TextBox
    Friend WithEvents txtstate As System.Windows.Forms.TextBox
    Friend WithEvents txtcity As System.Windows.Forms.TextBox
    Public WithEvents datetimetxtdateofbirth As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbgender As System.Windows.Forms.ComboBox
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents txtweight As System.Windows.Forms.TextBox
    Friend WithEvents txtheight As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtnameofrelation As System.Windows.Forms.TextBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btndone As System.Windows.Forms.Button

    Private Sub btndone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndone.Click
        ' An empty registration number stops everything; the whole save path below sits in the
        ' Else branch.
        If txtregnumber.Text = "" Then
            MsgBox("PLS FILL REGISTRATION NO")
        Else

        ' The room-occupancy check runs only while the checkbox is unchecked; checking it lets a
        ' room already marked "YES" be booked again.
        If chkroombookonoff.Checked = False Then


            If txtroombooked.Text = "YES" Then
                MsgBox("<--- Sorry No Room/Bed Allow --->")
                Call Cmbroomname.Select()
                Exit Sub
            End If

        End If
        Try
            ' Filters on both the registration number and the bill number, so any returned row
            ' means this admission already has a discharge bill.
            connection.cmd = New OleDbCommand("select regnoipd from dischargebill where regnoipd=? and regbillno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", txtregnumber.Text)
            connection.cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            ' The shared reader is closed on every exit path, because an open reader on the same
            ' OleDb connection would block the commands that follow.
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                If connection.reader(0) = txtregnumber.Text Then
                    MsgBox(" <- Sorry No Bed Allow Becouse Patient ' DISCHARGE ' ->")
                    connection.reader.Close()
                    Exit Sub

                End If
            End While
            connection.reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            ' A failed lookup abandons the save, so nothing is inserted when the discharge state
            ' cannot be confirmed.
            Exit Sub
        End Try

        Try
            ' Takes 24 columns by position: six parameters, a literal '0' for the seventh column,
            ' then 17 more, which gives 23 parameters in the order added below; the loader later
            ' reads this row back by the same column positions.
            connection.cmd = New OleDbCommand("insert into roombooking values(?,?,?,?,?,?,'0',?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", cmbipdentrynumber.Text)
            ' Dates are stored as text in dd-MMM-yyyy form rather than as date values.
            connection.cmd.Parameters.AddWithValue("?", datetimepicker1admitt.Value.ToString("dd-MMM-yyyy"))
            connection.cmd.Parameters.AddWithValue("?", txtregnumber.Text)
            connection.cmd.Parameters.AddWithValue("?", cmbroomtype.Text)
            connection.cmd.Parameters.AddWithValue("?", Cmbroomname.Text)
            connection.cmd.Parameters.AddWithValue("?", txtroomcharge.Text)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            connection.cmd.Parameters.AddWithValue("?", txtaddress1.Text)
            connection.cmd.Parameters.AddWithValue("?", txtcity.Text)
            connection.cmd.Parameters.AddWithValue("?", txtstate.Text)
            connection.cmd.Parameters.AddWithValue("?", txtmob1.Text)
            connection.cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
            connection.cmd.Parameters.AddWithValue("?", datetimetxtdateofbirth.Value.ToString("dd-MMM-yyyy"))
            connection.cmd.Parameters.AddWithValue("?", txtheight.Text)
            connection.cmd.Parameters.AddWithValue("?", txtmail.Text)
            connection.cmd.Parameters.AddWithValue("?", txtage.Text)
            connection.cmd.Parameters.AddWithValue("?", cmbgender.Text)
            connection.cmd.Parameters.AddWithValue("?", txtweight.Text)
            connection.cmd.Parameters.AddWithValue("?", txtroomno.Text)
            ' Records the user name shown on the home form as the one who made the entry.
            connection.cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
            connection.cmd.Parameters.AddWithValue("?", lblnewtime.Text)
            connection.cmd.Parameters.AddWithValue("?", txtmanualregno.Text)
            connection.cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            connection.cmd.ExecuteNonQuery()

            ' The literal 1 is concatenated into the SQL, giving "booked=1"; only the room name is
            ' a parameter.
            connection.cmd = New OleDbCommand("update roomname set booked=" & 1 & " where roomname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", Cmbroomname.Text)
            connection.cmd.ExecuteNonQuery()


            ' The slip is built only when the user answers Yes; the booking itself is already
            ' saved either way.
            If (MsgBox("ENTRY SUCCESS-> DO YOU WANT TO PRINT ..... ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then

                ' reporta acts as a one-slip scratch table, so it is emptied before each fill.
                connection.cmd = New OleDbCommand("delete from reporta", connection.cnt)
                connection.cmd.ExecuteNonQuery()

                ' Placeholders bind by position, not by name: r15 is left out of the list and r21
                ' gets a literal '0', so the 27 parameters fill r1 to r14, r16 to r20 and r22 to
                ' r29 in the order added.
                connection.cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r25,r26,r27,r28,r29) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'0',?,?,?,?,?,?,?,?)", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
                connection.cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
                connection.cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
                connection.cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
                connection.cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
                connection.cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
                connection.cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
                connection.cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                connection.cmd.Parameters.AddWithValue("?", txtregnumber.Text)
                connection.cmd.Parameters.AddWithValue("?", txtname.Text)
                connection.cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
                connection.cmd.Parameters.AddWithValue("?", txtdepartment.Text)
                connection.cmd.Parameters.AddWithValue("?", txtpatienttype.Text)
                connection.cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                connection.cmd.Parameters.AddWithValue("?", cmbipdentrynumber.Text)
                connection.cmd.Parameters.AddWithValue("?", txtage.Text)
                connection.cmd.Parameters.AddWithValue("?", cmbgender.Text)
                connection.cmd.Parameters.AddWithValue("?", txtmob1.Text)
                connection.cmd.Parameters.AddWithValue("?", txtconsulantname.Text)
                ' This is the 20th parameter and, because r21 is a literal, it lands in r22 rather
                ' than r21.
                connection.cmd.Parameters.AddWithValue("?", datetimepicker1admitt.Text)
                connection.cmd.Parameters.AddWithValue("?", Cmbroomname.Text)
                connection.cmd.Parameters.AddWithValue("?", txtroomcharge.Text)
                connection.cmd.Parameters.AddWithValue("?", lblnewtime.Text)
                connection.cmd.Parameters.AddWithValue("?", txtmanualregno.Text)
                connection.cmd.Parameters.AddWithValue("?", txtnameofrelation.Text)
                connection.cmd.Parameters.AddWithValue("?", txtrelation.Text)
                ' Builds a slip number from the admission year, the bill number and the
                ' registration number; for example, bill 5 and registration 101 give
                ' "<year>/5/101".
                connection.cmd.Parameters.AddWithValue("?", datetimepicker1admitt.Value.ToString("yyyy") + "/" + txtregmaxbillno.Text + "/" + txtregnumber.Text)
                connection.cmd.ExecuteNonQuery()
                ' The label value tells the print form which report layout to use.
                printshow.Label1printshow.Text = "roombooking"
                Me.AddOwnedForm(printshow)
                printshow.Show()

                ' Once the print view has read the slip, reporta is left with only the eight header
                ' fields r1 to r8.
                connection.cmd = New OleDbCommand("delete from reporta", connection.cnt)
                connection.cmd.ExecuteNonQuery()

                ' Refills reporta with the hospital header fields only, so other screens that read
                ' reporta still find the header.
                connection.cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8) values(?,?,?,?,?,?,?,?)", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
                connection.cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
                connection.cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
                connection.cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
                connection.cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
                connection.cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
                connection.cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
                connection.cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                connection.cmd.ExecuteNonQuery()
                printshow.Label1printshow.Text = "roombooking"
                Me.AddOwnedForm(printshow)
                printshow.Show()
            End If



            ' Resets the form to placeholder values so the next booking starts clean; the room
            ' pickers return to "select".
            txtroomcharge.Text = "0.00"
            txtname.Text = "NO NAME"
            txtaddress1.Text = "0"

            txtcity.Text = "0"
            txtstate.Text = "0"
            txtheight.Text = "0"
            txtmail.Text = "0"
            txtmob1.Text = "0"
            cmbroomtype.Text = "select"
            Cmbroomname.Text = "select"

            txtnameofrelation.Text = "0"
            txtage.Text = "0"
            cmbgender.Text = "SELECT"
            txtroomno.Text = "0"
            ' With late binding the text is converted to a number before adding, so "12" becomes
            ' 13; non-numeric text throws and is reported by the Catch below.
            cmbipdentrynumber.Text = cmbipdentrynumber.Text + 1
            txtregnumber.Text = ""

            ' Focus returns to the admission date, whose Enter key leads on to the registration
            ' number, restarting the keyboard flow.
            datetimepicker1admitt.Select()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        End If


    End Sub

    Private Sub txtregnumber_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtregnumber_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView1regidnumber_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub DataGridView1regidnumber_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    ''' <summary>
    ''' Enter acts like Tab so the user can move through the form without the mouse.
    ''' </summary>
    Private Sub cmbipdregnumber_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbipdentrynumber.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If

    End Sub

    ''' <summary>
    ''' Picking an entry number switches the form from new-entry mode to edit/delete mode by hiding
    ''' Done and showing the Edit and Delete buttons.
    ''' </summary>
    Private Sub cmbipdregnumber_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbipdentrynumber.SelectedIndexChanged
        Try

            btndone.Hide()

            BTNDELETE.Show()
            BTNEDIT.Show()
            groupparyinfo1.Show()
            Dim ds As DataSet = New DataSet
            Dim da As OleDbDataAdapter
            Dim sql As String
            sql = "select * from roombooking where ipdno=?"
            da = New OleDbDataAdapter(sql, connection.cnt)
            da.SelectCommand.Parameters.AddWithValue("?", cmbipdentrynumber.Text)
            Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
            ' If no row has this ipdno, Rows(0) below throws, and the Catch shows the message
            ' instead of loading anything.
            da.Fill(ds, "roombooking")

            cmbipdentrynumber.Text = ds.Tables(0).Rows(0).Item(0)
            datetimepicker1admitt.Text = ds.Tables(0).Rows(0).Item(1)
            txtregnumber.Text = ds.Tables(0).Rows(0).Item(2)
            cmbroomtype.Text = ds.Tables(0).Rows(0).Item(3)
            Cmbroomname.Text = ds.Tables(0).Rows(0).Item(4)
            ' Column index 6 is skipped because the save path always writes the literal '0' there.
            txtroomcharge.Text = ds.Tables(0).Rows(0).Item(5)

            txtname.Text = ds.Tables(0).Rows(0).Item(7)
            txtaddress1.Text = ds.Tables(0).Rows(0).Item(8)

            txtcity.Text = ds.Tables(0).Rows(0).Item(9)
            txtstate.Text = ds.Tables(0).Rows(0).Item(10)

            txtmob1.Text = ds.Tables(0).Rows(0).Item(11)
            txtnameofrelation.Text = ds.Tables(0).Rows(0).Item(12)

            datetimetxtdateofbirth.Text = ds.Tables(0).Rows(0).Item(13)
            txtheight.Text = ds.Tables(0).Rows(0).Item(14)

            txtmail.Text = ds.Tables(0).Rows(0).Item(15)

            txtage.Text = ds.Tables(0).Rows(0).Item(16)
            cmbgender.Text = ds.Tables(0).Rows(0).Item(17)
            txtweight.Text = ds.Tables(0).Rows(0).Item(18)
            txtroomno.Text = ds.Tables(0).Rows(0).Item(19)

            lblusermake.Text = ds.Tables(0).Rows(0).Item(20)
            ' The stored time fills both labels, so an edit starts with old and new times equal.
            lbloldtime.Text = ds.Tables(0).Rows(0).Item(21)
            lblnewtime.Text = ds.Tables(0).Rows(0).Item(21)
            txtmanualregno.Text = ds.Tables(0).Rows(0).Item(22)
            txtregmaxbillno.Text = ds.Tables(0).Rows(0).Item(23)

            ' Closes whatever reader was left on the shared connection before opening a new one.
            connection.reader.Close()

            ' Reads extra details from the patient's registration record, which are not kept in
            ' roombooking.
            connection.cmd = New OleDbCommand("select * from registration where regid=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", txtregnumber.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                txtrelation.Text = connection.reader(6)
                txtadd2.Text = connection.reader(9)
                ' Overwrites the state just loaded from the booking row with the value from the
                ' registration record.
                txtstate.Text = connection.reader(11)
                txtconsulantname.Text = connection.reader(24)
            End While
            ' If several registration rows match, the last one read wins.
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Closes the bed information form together with this one.
        patientbedinfo.Close()
        Me.Close()
    End Sub

    Private Sub datetimepicker1admitt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datetimepicker1admitt.KeyDown

        ' F1 and F both open the billing lookup in "BEDALLOW" mode and disable this form, so input
        ' goes only to the lookup.
        If e.KeyCode = Keys.F1 Then
            Me.AddOwnedForm(realtimebillhospitalpatho)
            realtimebillhospitalpatho.Show()
            realtimebillhospitalpatho.lblbillopentype.Text = "BEDALLOW"
            realtimebillhospitalpatho.TextBox1.Select()

            Me.Enabled = False
        ElseIf e.KeyCode = Keys.F Then
            Me.AddOwnedForm(realtimebillhospitalpatho)
            realtimebillhospitalpatho.Show()
            realtimebillhospitalpatho.lblbillopentype.Text = "BEDALLOW"
            realtimebillhospitalpatho.TextBox1.Select()

            Me.Enabled = False

        ElseIf e.KeyCode = Keys.Escape Then
            ' Escape closes the form, and Return moves on to the registration number.
            Me.Close()

        ElseIf e.KeyCode = Keys.Return Then
            txtregnumber.Select()

        Else

        End If

    End Sub

    Private Sub datetimepicker1admitt_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles datetimepicker1admitt.ValueChanged

    End Sub

    Private Sub txtroomcharge_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtroomcharge.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' lblsavetype chooses which action button Enter leads to: "N" goes to Done, "U" to
            ' Edit and "D" to Delete; any other value leaves focus where it is.
            If lblsavetype.Text = "N" Then
                btndone.Select()

            ElseIf lblsavetype.Text = "U" Then
                BTNEDIT.Select()

            ElseIf lblsavetype.Text = "D" Then
                BTNDELETE.Select()

            End If
        ElseIf e.KeyCode = Keys.Escape Then
            ' Escape steps back to the room name picker.
            Cmbroomname.Select()

        Else

        End If
    End Sub

    Private Sub txtroomcharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtroomcharge.TextChanged

    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if it is wired up somewhere else.
    ''' </summary>
    Private Sub Cmbpaymentmode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub Cmbpaymentmode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BTNDELETE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNDELETE.Click

        Try

            ' Unlike the save check, this query filters only on the bill number, and the loop
            ' compares each row's registration number; a row for the same bill but a different
            ' registration does not block the delete.
            connection.cmd = New OleDbCommand("select regnoipd from dischargebill where regbillno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                If connection.reader(0) = txtregnumber.Text Then
                    MsgBox(" <- Sorry No Update/Delete Becouse Patient ' Discharge ' ->")
                    connection.reader.Close()
                    Exit Sub

                End If
            End While
            connection.reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Try

            ' The same check against ipdservice: services already charged to this admission also
            ' block the delete.
            connection.cmd = New OleDbCommand("select regnoipd from ipdservice where regbillno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", txtregmaxbillno.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                If connection.reader(0) = txtregnumber.Text Then
                    MsgBox(" <- Sorry No Update/Delete Becouse Patient ' ipdservice ' ->")
                    connection.reader.Close()
                    Exit Sub

                End If
            End While
            connection.reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' The prompt serves as the confirmation; only Yes deletes, and No leaves the booking
        ' untouched.
        If (MsgBox("S U C C E S S  D E L E T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
            Try
                connection.cmd = New OleDbCommand("delete from roombooking where ipdno=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", cmbipdentrynumber.Text)
                connection.cmd.ExecuteNonQuery()
                ' Frees the room only after the booking row is gone; if the first delete throws,
                ' the room stays marked as booked.
                connection.cmd = New OleDbCommand("update roomname set booked=" & 0 & " where roomname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Cmbroomname.Text)
                connection.cmd.ExecuteNonQuery()

                ' Removes the list item before clearing the text, because Remove matches on the
                ' current text.
                cmbipdentrynumber.Items.Remove(cmbipdentrynumber.Text)
                cmbipdentrynumber.Text = ""

                deleteupload()
                ' The form closes after a delete, so the next booking starts from a freshly opened
                ' form.
                Me.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

End Class
