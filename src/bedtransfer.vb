' Records moving an admitted patient from one bed to another, and edits or deletes those records.
' Loading fills the registration, room and entry-number lists. Choosing a registration number
' pulls in the booking's bed, contact details, bill number and ipdno, and choosing a new bed pulls
' in its rent. Saving writes a bedtransfer row, relabels the old bed's 'Bed-Allow' charge lines as
' 'Bed-Transfer' and adds a 'Bed-Allow' line for the new bed, so edits and deletes later find the
' new bed's line. Picking an existing entry number switches the form to edit mode. Every query
' runs on cnt, which must already be open.
Imports System.Data.OleDb
Public Class bedtransfer
    ' The IPD number of the patient's booking, read with the booking.
    Dim ipdno As Object
    Private Sub cmbnewbed_GotFocus(sender As Object, e As System.EventArgs) Handles cmbnewbed.GotFocus
        cmbnewbed.DroppedDown = True
    End Sub

    Private Sub cmbnewbed_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbnewbed.SelectedIndexChanged
        ' The rent is reset first, so a name with no match in roomname leaves 0. If several rows
        ' match, the loop keeps the last row's column 5.
        txtbedrentper.Text = 0
        cmd = New OleDbCommand("select * from roomname where roomname=?", cnt)
        cmd.Parameters.AddWithValue("@roomname", cmbnewbed.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            txtbedrentper.Text = reader(5)
        End While
        reader.Close()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub bedtransfer_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The update button stays hidden until an existing entry is picked in ComboBox1. The
        ' delete button stays hidden until F3 is pressed there.
        Button1.Hide()
        Button3.Hide()
        Try
            cmd = New OleDbCommand("select distinct regnumber from roombooking order by regnumber asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbregno.Items.Add(reader(0))
            End While
            reader.Close()
            cmd = New OleDbCommand("select * from roomname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Column 1 is taken as the room name, the same value the filter in
                ' cmbnewbed_SelectedIndexChanged matches on.
                cmbnewbed.Items.Add(reader(1))
            End While
            reader.Close()

            ' This proposes the next entry number. With entries up to 7 the query gives 8, and on
            ' an empty table max() is null, so the number starts at 1.
            cmd = New OleDbCommand("select max(entryno)+1 from bedtransfer", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    ComboBox1.Text = 1
                Else
                    ComboBox1.Text = reader(0)
                End If
            End While
            reader.Close()
            ' Existing entry numbers go into the list, while the typed text keeps the proposed new
            ' number.
            cmd = New OleDbCommand("select entryno from bedtransfer", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ComboBox1.Items.Add(reader(0))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbregno_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbregno.SelectedIndexChanged
        Try
            ' The fields are cleared before the lookup, so a failed lookup leaves them blank
            ' rather than showing the previous patient.
            txtoldbed.Text = 0
            txtaddress1.Text = " "
            txtmobileno.Text = " "
            txtname.Text = " "
            Dim dt As New DataSet
            Dim sql As String = "select * from roombooking where regnumber=?"
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, cnt)
            ' CDbl throws on non-numeric text; the catch shows the message.
            da.SelectCommand.Parameters.AddWithValue("@regnumber", CDbl(cmbregno.Text))
            Dim cb As New OleDbCommandBuilder(da)
            da.Fill(dt, "roombooking")
            ' Rows(0) throws when the registration number has no booking, and the catch reports
            ' it. Only the first booking row is used.
            txtoldbed.Text = dt.Tables(0).Rows(0)(4)
            txtname.Text = dt.Tables(0).Rows(0)(7)
            txtaddress1.Text = dt.Tables(0).Rows(0)(8)
            txtmobileno.Text = dt.Tables(0).Rows(0)(11)
            txtmaxbillno.Text = dt.Tables(0).Rows(0)(23)
            ipdno = dt.Tables(0).Rows(0)(0)

            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        cmd = New OleDbCommand("insert into bedtransfer values(?,?,?,?,?,?)", cnt)
        cmd.Parameters.AddWithValue("@entryno", CDbl(ComboBox1.Text))
        cmd.Parameters.AddWithValue("@transferdate", DateTimePicker1from.Value.ToString("dd-MMM-yyyy"))
        cmd.Parameters.AddWithValue("@regno", CDbl(cmbregno.Text))
        cmd.Parameters.AddWithValue("@oldbed", txtoldbed.Text)
        cmd.Parameters.AddWithValue("@newbed", cmbnewbed.Text)
        cmd.Parameters.AddWithValue("@rent", CDbl(txtbedrentper.Text))
        cmd.ExecuteNonQuery()
        ' Relabelling the old bed's lines leaves the new bed's line as the only 'Bed-Allow' line
        ' for this registration. Update and delete match on that label and the room name.
        cmd = New OleDbCommand("update ipdservice set doctocrname='Bed-Transfer' where doctocrname='Bed-Allow' and roomname=? and regnoipd=?", cnt)
        cmd.Parameters.AddWithValue("@roomname", txtoldbed.Text)
        cmd.Parameters.AddWithValue("@regnoipd", CDbl(cmbregno.Text))
        cmd.ExecuteNonQuery()

        ' OleDb placeholders are positional, so the eleven AddWithValue calls below must stay in
        ' the order of the eleven question marks. Their names are ignored. The fixed 1, 'Delete'
        ' and 0 values are concatenated into the SQL text, so ",1," appears literally.
        cmd = New OleDbCommand("insert into ipdservice values(?,'Bed-Allow',?," & 1 & ",?,'Delete',?,?,?,?,?,?," & 0 & "," & 0 & ",?,'" & 0 & "','" & 0 & "','" & 0 & "',?,'" & 0 & "'," & 0 & "," & 0 & ")", cnt)
        cmd.Parameters.AddWithValue("@servicename", "ROOM TRANSFER-" + cmbnewbed.Text)
        cmd.Parameters.AddWithValue("@rate", CDbl(txtbedrentper.Text))
        cmd.Parameters.AddWithValue("@amount", CDbl(txtbedrentper.Text))
        ' The IPD number is the one of the patient's booking.
        cmd.Parameters.AddWithValue("@ipdno", ipdno)
        ' These dates use the picker's display text, not the fixed day-month-year format written
        ' to bedtransfer.
        cmd.Parameters.AddWithValue("@fromdate", DateTimePicker1from.Text)
        cmd.Parameters.AddWithValue("@todate", DateTimePicker1from.Text)
        cmd.Parameters.AddWithValue("@name", txtname.Text)
        cmd.Parameters.AddWithValue("@regno", CDbl(cmbregno.Text))
        cmd.Parameters.AddWithValue("@roomname", cmbnewbed.Text)
        cmd.Parameters.AddWithValue("@username", homepage.Label2user.Text)
        cmd.Parameters.AddWithValue("@maxbillno", CDbl(txtmaxbillno.Text))

        cmd.ExecuteNonQuery()
        ' VB converts the text to a number for +, so "8" + 1 gives 9, ready for the next entry.
        ComboBox1.Text = ComboBox1.Text + 1
        MsgBox("<--- Success --->")
        txtoldbed.Text = " "
        cmbnewbed.Text = " "
        cmbregno.Text = ""
        txtname.Text = " "
        txtaddress1.Text = ""
        txtmobileno.Text = ""
    End Sub

    Private Sub ComboBox1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown
        ' F3 is the only way to reveal the delete button.
        If e.KeyCode = Keys.F3 Then
            Button3.Show()
        End If
    End Sub


    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' Picking an existing entry hides the save button and shows the update button, so the
            ' form now edits that entry.
            Button4.Hide()
            Button1.Show()
            Dim dt As New DataSet
            Dim sql As String = "select * from bedtransfer where entryno=?"
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, cnt)
            da.SelectCommand.Parameters.AddWithValue("@entryno", CDbl(ComboBox1.Text))
            Dim cb As New OleDbCommandBuilder(da)
            da.Fill(dt, "roombooking")
            ' The bedtransfer columns are read in insert order: date, registration number, old
            ' bed, new bed, rent.
            DateTimePicker1from.Text = dt.Tables(0).Rows(0)(1)
            ' When the value matches a listed registration number, setting Text selects it. That
            ' runs cmbregno_SelectedIndexChanged, which reloads the name, bill number and ipdno
            ' used by the update.
            cmbregno.Text = dt.Tables(0).Rows(0)(2)
            txtoldbed.Text = dt.Tables(0).Rows(0)(3)
            cmbnewbed.Text = dt.Tables(0).Rows(0)(4)
            ' The saved new bed is kept here so that update and delete can find its 'Bed-Allow'
            ' line even after cmbnewbed is changed.
            txtpreveiesbooking.Text = dt.Tables(0).Rows(0)(4)
            txtbedrentper.Text = dt.Tables(0).Rows(0)(5)
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Try
            ' Any row in dischargebill for this registration number blocks the delete. The first
            ' Read already exits the method.
            cmd = New OleDbCommand("select * from dischargebill where regnoipd=?", cnt)
            cmd.Parameters.AddWithValue("@regnoipd", CDbl(cmbregno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                MsgBox(" NO DELETE BED TRANSFER BECOUSE [ DISCHARGE BILL -" + cmbregno.Text + " ]-PLEASE CHECK")
                reader.Close()
                Exit Sub
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        If MsgBox("S U C C E S S  D E L E T E", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            Try
                ' Removing the entry also removes the 'Bed-Allow' charge line for the bed it
                ' assigned.
                cmd = New OleDbCommand("delete from bedtransfer where entryno=?", cnt)
                cmd.Parameters.AddWithValue("@entryno", CDbl(ComboBox1.Text))
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete from ipdservice where doctocrname='Bed-Allow' and roomname=? and regnoipd=?", cnt)
                cmd.Parameters.AddWithValue("@roomname", txtpreveiesbooking.Text)
                cmd.Parameters.AddWithValue("@regnoipd", CDbl(cmbregno.Text))
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            ' The same discharge-bill check as for delete guards the update.
            cmd = New OleDbCommand("select * from dischargebill where regnoipd=?", cnt)
            cmd.Parameters.AddWithValue("@regnoipd", CDbl(cmbregno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                MsgBox(" NO UPDATE BED TRANSFER BECOUSE [ DISCHARGE BILL -" + cmbregno.Text + " ]-PLEASE CHECK")
                reader.Close()
                Exit Sub
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        If MsgBox("S U C C E S S  U P D A T E", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            ' The deletes and the inserts run in one transaction, so an insert that fails (e.g. on
            ' an empty rent box) leaves the entry and its charge line as they were.
            Dim tr As OleDbTransaction = Nothing
            Try
                tr = cnt.BeginTransaction()
                ' The update is a delete followed by a reinsert under the same entry number, so
                ' the entry keeps its number. The charge line is rebuilt from the current form
                ' values.
                cmd = New OleDbCommand("delete from bedtransfer where entryno=?", cnt, tr)
                cmd.Parameters.AddWithValue("@entryno", CDbl(ComboBox1.Text))
                cmd.ExecuteNonQuery()
                ' The old charge line is matched by the previously saved bed, not by the bed now
                ' selected.
                cmd = New OleDbCommand("delete from ipdservice where doctocrname='Bed-Allow' and roomname=? and regnoipd=?", cnt, tr)
                cmd.Parameters.AddWithValue("@roomname", txtpreveiesbooking.Text)
                cmd.Parameters.AddWithValue("@regnoipd", CDbl(cmbregno.Text))
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("insert into bedtransfer values(?,?,?,?,?,?)", cnt, tr)
                cmd.Parameters.AddWithValue("@entryno", CDbl(ComboBox1.Text))
                cmd.Parameters.AddWithValue("@transferdate", DateTimePicker1from.Value.ToString("dd-MMM-yyyy"))
                cmd.Parameters.AddWithValue("@regno", CDbl(cmbregno.Text))
                cmd.Parameters.AddWithValue("@oldbed", txtoldbed.Text)
                cmd.Parameters.AddWithValue("@newbed", cmbnewbed.Text)
                cmd.Parameters.AddWithValue("@rent", CDbl(txtbedrentper.Text))
                cmd.ExecuteNonQuery()
                ' The placeholder order matches the save button's insert, with the transaction
                ' attached.
                cmd = New OleDbCommand("insert into ipdservice values(?,'Bed-Allow',?," & 1 & ",?,'Delete',?,?,?,?,?,?," & 0 & "," & 0 & ",?,'" & 0 & "','" & 0 & "','" & 0 & "',?,'" & 0 & "'," & 0 & "," & 0 & ")", cnt, tr)
                cmd.Parameters.AddWithValue("@servicename", "ROOM TRANSFER-" + cmbnewbed.Text)
                cmd.Parameters.AddWithValue("@rate", CDbl(txtbedrentper.Text))
                cmd.Parameters.AddWithValue("@amount", CDbl(txtbedrentper.Text))
                cmd.Parameters.AddWithValue("@ipdno", ipdno)
                cmd.Parameters.AddWithValue("@fromdate", DateTimePicker1from.Text)
                cmd.Parameters.AddWithValue("@todate", DateTimePicker1from.Text)
                cmd.Parameters.AddWithValue("@name", txtname.Text)
                cmd.Parameters.AddWithValue("@regno", CDbl(cmbregno.Text))
                cmd.Parameters.AddWithValue("@roomname", cmbnewbed.Text)
                cmd.Parameters.AddWithValue("@username", homepage.Label2user.Text)
                cmd.Parameters.AddWithValue("@maxbillno", CDbl(txtmaxbillno.Text))


                cmd.ExecuteNonQuery()
                tr.Commit()
                ' Clearing tr after the commit keeps the catch from rolling back a transaction
                ' that has already committed.
                tr = Nothing
            Catch ex As Exception
                If tr IsNot Nothing Then tr.Rollback()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub DateTimePicker1from_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1from.KeyDown

    End Sub

    Private Sub DateTimePicker1from_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker1from.ValueChanged

    End Sub
End Class
