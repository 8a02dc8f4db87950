' Loads the lookup lists and the next report number into a test-report entry form. Picking a test
' fills its fields and detail rows, and a report with its detail rows can be saved or replaced.
' All database work goes through the connection cnt and the form-level cmd and reader, so each
' query closes its reader before the next one opens. Values loaded at startup and on test
' selection sit in the form's controls, and the save and update handlers later read them back as
' insert parameters. Saving and updating each run inside one transaction and call reportdoneprint
' only after the commit.
Imports System.Data.OleDb
Partial Public Class testdonereport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter behaves like Tab so the user can move from field to field with Enter; SendKeys posts
    ''' the Tab to whichever control has focus.
    ''' </summary>
    Private Sub testdonereport_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Each lookup is in its own Try, so a failing query shows its message and the later lists
    ''' still load. ExecuteReader needs cnt to be open before this runs.
    ''' </summary>
    Private Sub testdonereport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cmbidnumber.Select()

        ' Edit and delete start hidden, so a fresh form offers only new entry; the search panels
        ' appear on demand, for example F3 in cmbidnumber.
        BTNEDIT.Hide()
        BTNDELETE.Hide()
        grouppatient.Hide()
        groupregno.Hide()

        Try

            ' The next report number is one past the highest stored. On an empty table MAX yields
            ' NULL, so the NULL branch starts at 1. If the highest is 41, both cmbregno and
            ' TXTREGNO get 42.
            cmd = New OleDbCommand("select max(reportregno)+1 from testdonereport", cnt)

            reader = cmd.ExecuteReader

            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    cmbregno.Text = 1
                    TXTREGNO.Text = 1
                Else
                    cmbregno.Text = reader(0)
                    TXTREGNO.Text = reader(0)
                End If
            End While

            ' Closing is required here because the next block opens another reader on the same
            ' connection.
            reader.Close()

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
        Try

            DataGridView1idnumber.Rows.Clear()

            cmd = New OleDbCommand("select * from registration", cnt)

            reader = cmd.ExecuteReader

            While reader.Read

                cmbidnumber.Items.Add(reader(2))

                ' The grid takes registration columns 2, 5, 1, 12, 8 and 10 in that order. Column
                ' 2 is the same value listed in cmbidnumber, so a grid row and a combo item share
                ' that key.
                DataGridView1idnumber.Rows.Add(reader(2), reader(5), reader(1), reader(12), reader(8), reader(10))

            End While

            reader.Close()

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

        Try

            DataGridView1regno.Rows.Clear()

            cmd = New OleDbCommand("select * from testdonereport", cnt)

            reader = cmd.ExecuteReader

            While reader.Read

                ' Every stored report number is listed so an existing report can be picked for
                ' editing. Its grid mirrors columns 0, 6, 2, 10, 7 and 8.
                cmbregno.Items.Add(reader(0))

                DataGridView1regno.Rows.Add(reader(0), reader(6), reader(2), reader(10), reader(7), reader(8))

            End While

            reader.Close()

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

        Try

            cmbtestname.Items.Clear()

            cmd = New OleDbCommand("select * from testname", cnt)

            reader = cmd.ExecuteReader

            While reader.Read

                ' Only column 1, the test name, is listed; the rest of the test record is fetched
                ' by that name when a selection is made.
                cmbtestname.Items.Add(reader(1))

            End While

            reader.Close()

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

        Try

            cmd = New OleDbCommand("select * from doctornameentry", cnt)

            reader = cmd.ExecuteReader

            While reader.Read

                cmbdoctorname.Items.Add(reader(1))

            End While

            reader.Close()

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

        Try

            cmd = New OleDbCommand("select * from personname", cnt)

            reader = cmd.ExecuteReader

            While reader.Read

                cmbpersonname.Items.Add(reader(1))

            End While

            reader.Close()

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

        Try

            cmd = New OleDbCommand("select * from companyinfo", cnt)

            reader = cmd.ExecuteReader

            ' If companyinfo holds several rows, each pass overwrites the three boxes, leaving the
            ' last row's values.
            While reader.Read

                txtname1.Text = reader(0)
                txtadd1.Text = reader(1)
                txtadd2.Text = reader(2)
            End While

            reader.Close()

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
        Try

            ' Clearing first keeps exactly one combo item and one grid row per registration
            ' record, rather than appending to what the earlier block loaded.
            cmbidnumber.Items.Clear()
            DataGridView1idnumber.Rows.Clear()

            cmd = New OleDbCommand("select * from registration", cnt)

            reader = cmd.ExecuteReader

            While reader.Read

                cmbidnumber.Items.Add(reader(2))

                DataGridView1idnumber.Rows.Add(reader(2), reader(5), reader(1), reader(12), reader(8), reader(10))

            End While

            reader.Close()

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Opening the list on focus lets a test be chosen from the keyboard without clicking.
    ''' </summary>
    Private Sub cmbtestname_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtestname.GotFocus
        cmbtestname.DroppedDown = True
    End Sub
    Private Sub cmbtestname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtestname.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Focus moves into the grid first, so the Tab sent next moves on from there.
            MaskedTextimetime.Select()
            SendKeys.Send("{tab}")
        End If
    End Sub
    ''' <summary>
    ''' Runs two queries in a fixed order. The first fills the test fields by name, including
    ''' txttestid. The second reads that txttestid to load the detail rows, so it must come after.
    ''' </summary>
    Private Sub cmbtestnameedit_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtestname.SelectedIndexChanged

        Try
            ' Clearing first keeps rows from a previously chosen test out of the grid that the
            ' save handlers read.
            MaskedTextimetime.Rows.Clear()
            cmd = New OleDbCommand("select * from testname where testname=?", cnt)
            ' OleDb binds each ? by position and the parameter name is only a label, so the order
            ' of AddWithValue calls must match the placeholders.
            cmd.Parameters.AddWithValue("@testname", cmbtestname.Text)

            reader = cmd.ExecuteReader

            ' If several rows share the name, the last one wins. If none match, the fields keep
            ' their previous values, and the detail query uses the earlier test id.
            While (reader.Read)

                txttestid.Text = reader(0)
                txtcode.Text = reader(2)
                txttestcharge.Text = reader(3)
                cmbtax.Text = reader(4)
                txtnetcost.Text = reader(5)
                cmbgroup.Text = reader(6)
                cmbnameof.Text = reader(8)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try

            cmd = New OleDbCommand("select * from testnamedetail where testid=?", cnt)
            ' Val gives 0 for empty or non-numeric text: "" becomes 0 and "17" becomes 17.
            cmd.Parameters.AddWithValue("@testid", Val(txttestid.Text))

            reader = cmd.ExecuteReader
            While (reader.Read)

                MaskedTextimetime.Rows.Add(reader(0), reader(1))
                ' Focus is returned to the test combo after each row is added.
                cmbtestname.Select()

            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub MaskedTextimetime_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If

    End Sub
    Private Sub MaskedTextimetime_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub
    Private Sub btndone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndone.Click
        ' MsgBox returns a MsgBoxResult whose Yes has the same numeric value as DialogResult.Yes,
        ' so the integer comparison holds. Only Yes saves anything.
        Dim result As Integer = MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
        If result = DialogResult.Yes Then
            Dim tx As OleDbTransaction = Nothing
            Try
                ' The header and every detail insert share one transaction, so a failing detail
                ' row also undoes the header. Each command is given tx because the connection has
                ' a pending transaction.
                tx = cnt.BeginTransaction()

                ' With no column list, the 29 positional values below must follow the column order
                ' of testdonereport exactly.
                cmd = New OleDbCommand("insert into testdonereport values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt, tx)
                cmd.Parameters.AddWithValue("@reportregno", cmbregno.Text)
                cmd.Parameters.AddWithValue("@idnumber", cmbidnumber.Text)
                ' Dates are stored as text in day-month-year form with two-digit day and month,
                ' not as date values.
                cmd.Parameters.AddWithValue("@reportdate", DateTimePicker1reportdate.Value.ToString("dd-MM-yyyy"))
                cmd.Parameters.AddWithValue("@reporttime", DateTimePicker1time.Text)
                cmd.Parameters.AddWithValue("@doctorname", cmbdoctorname.Text)
                cmd.Parameters.AddWithValue("@remarks", txtremarks1.Text)
                cmd.Parameters.AddWithValue("@name", txtname.Text)
                cmd.Parameters.AddWithValue("@address", txtaddress1.Text)
                cmd.Parameters.AddWithValue("@city", txtcity.Text)
                cmd.Parameters.AddWithValue("@state", txtstate.Text)
                cmd.Parameters.AddWithValue("@mobile", txtmob1.Text)
                cmd.Parameters.AddWithValue("@nameofrelation", txtnameofrelation.Text)
                cmd.Parameters.AddWithValue("@dateofbirth", datetimetxtdateofbirth.Value.ToString("dd-MM-yyyy"))
                cmd.Parameters.AddWithValue("@age", txtage.Text)
                cmd.Parameters.AddWithValue("@gender", cmbgender.Text)
                cmd.Parameters.AddWithValue("@height", txtheight.Text)
                cmd.Parameters.AddWithValue("@weight", txtweight.Text)
                cmd.Parameters.AddWithValue("@mail", txtmail.Text)
                cmd.Parameters.AddWithValue("@paidfee", txtpaidfee.Text)
                cmd.Parameters.AddWithValue("@roomno", txtroomno.Text)
                cmd.Parameters.AddWithValue("@testname", cmbtestname.Text)
                cmd.Parameters.AddWithValue("@testid", txttestid.Text)
                cmd.Parameters.AddWithValue("@group", cmbgroup.Text)
                cmd.Parameters.AddWithValue("@code", txtcode.Text)
                cmd.Parameters.AddWithValue("@testcharge", txttestcharge.Text)
                cmd.Parameters.AddWithValue("@tax", cmbtax.Text)
                cmd.Parameters.AddWithValue("@netcost", txtnetcost.Text)
                cmd.Parameters.AddWithValue("@nameof", cmbnameof.Text)
                cmd.Parameters.AddWithValue("@personname", cmbpersonname.Text)

                cmd.ExecuteNonQuery()
                Dim k As Integer
                ' One detail row is written per grid row; with an empty grid only the header is
                ' stored.
                For k = 0 To MaskedTextimetime.Rows.Count - 1

                    cmd = New OleDbCommand("insert into testdeonedetail values(?,?,?,?,?)", cnt, tx)
                    ' Concatenating with "" turns an empty cell (Nothing) into an empty string.
                    ' Cells 0 to 2 are read, so the grid needs at least three columns.
                    cmd.Parameters.AddWithValue("@value0", "" & MaskedTextimetime.Rows(k).Cells(0).Value)
                    cmd.Parameters.AddWithValue("@value1", "" & MaskedTextimetime.Rows(k).Cells(1).Value)
                    cmd.Parameters.AddWithValue("@value2", "" & MaskedTextimetime.Rows(k).Cells(2).Value)
                    ' Each detail row is linked to its header by report number and test id.
                    cmd.Parameters.AddWithValue("@regno", cmbregno.Text)
                    cmd.Parameters.AddWithValue("@testid", txttestid.Text)

                    cmd.ExecuteNonQuery()
                Next
                tx.Commit()
                ' Clearing tx after Commit keeps the Catch from rolling back an already committed
                ' transaction if reportdoneprint or the reset below throws.
                tx = Nothing
                reportdoneprint()
                ' Resets the form for the next entry. Text fields get a single space, measurements
                ' and fee get "0.00", and gender returns to "MALE".
                txtname.Text = " "
                txtaddress1.Text = " "
                txtcity.Text = " "
                txtstate.Text = " "
                txtmob1.Text = " "
                txtnameofrelation.Text = " "

                txtage.Text = " "
                cmbgender.Text = "MALE"
                txtheight.Text = "0.00"
                txtweight.Text = "0.00"
                txtpaidfee.Text = "0.00"

                cmbnameof.Text = "0"

                MaskedTextimetime.Rows.Clear()
                ' The number is advanced locally rather than re-reading MAX: "42" becomes 43.
                cmbregno.Text = Val(cmbregno.Text) + Val(1)
                cmbregno.Focus()
            Catch ex As Exception
                ' tx is Nothing both before BeginTransaction succeeds and after Commit, so
                ' rollback runs only on an open transaction.
                If tx IsNot Nothing Then tx.Rollback()

                MsgBox(ex.Message)

            End Try
        End If
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Closes the form without saving whatever is still in its fields.
        Me.Close()
    End Sub
    ''' <summary>
    ''' An update is done as delete-then-insert. Detail rows and the header for the current report
    ''' number are removed, then rewritten from the form, all in one transaction, so a failure
    ''' restores the stored rows. Unlike a new save, the form is not reset and the number is not
    ''' advanced.
    ''' </summary>
    Private Sub BTNEDIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNEDIT.Click
        Dim result As Integer = MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
        If result = DialogResult.Yes Then

            Dim tx As OleDbTransaction = Nothing
            Try
                tx = cnt.BeginTransaction()

                ' Detail rows are deleted before their header, inside the same transaction.
                cmd = New OleDbCommand("delete from testdeonedetail where testdonreg=?", cnt, tx)
                ' Here the report number is matched as a number via Val, while the inserts below
                ' pass the combo text.
                cmd.Parameters.AddWithValue("@testdonreg", Val(cmbregno.Text))

                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete from testdonereport where reportregno=?", cnt, tx)
                cmd.Parameters.AddWithValue("@reportregno", Val(cmbregno.Text))

                cmd.ExecuteNonQuery()

                cmd = New OleDbCommand("insert into testdonereport values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt, tx)
                cmd.Parameters.AddWithValue("@reportregno", cmbregno.Text)
                cmd.Parameters.AddWithValue("@idnumber", cmbidnumber.Text)
                cmd.Parameters.AddWithValue("@reportdate", DateTimePicker1reportdate.Value.ToString("dd-MM-yyyy"))
                cmd.Parameters.AddWithValue("@reporttime", DateTimePicker1time.Text)
                cmd.Parameters.AddWithValue("@doctorname", cmbdoctorname.Text)
                cmd.Parameters.AddWithValue("@remarks", txtremarks1.Text)
                cmd.Parameters.AddWithValue("@name", txtname.Text)
                cmd.Parameters.AddWithValue("@address", txtaddress1.Text)
                cmd.Parameters.AddWithValue("@city", txtcity.Text)
                cmd.Parameters.AddWithValue("@state", txtstate.Text)
                cmd.Parameters.AddWithValue("@mobile", txtmob1.Text)
                cmd.Parameters.AddWithValue("@nameofrelation", txtnameofrelation.Text)
                cmd.Parameters.AddWithValue("@dateofbirth", datetimetxtdateofbirth.Value.ToString("dd-MM-yyyy"))
                cmd.Parameters.AddWithValue("@age", txtage.Text)
                cmd.Parameters.AddWithValue("@gender", cmbgender.Text)
                cmd.Parameters.AddWithValue("@height", txtheight.Text)
                cmd.Parameters.AddWithValue("@weight", txtweight.Text)
                cmd.Parameters.AddWithValue("@mail", txtmail.Text)
                cmd.Parameters.AddWithValue("@paidfee", txtpaidfee.Text)
                cmd.Parameters.AddWithValue("@roomno", txtroomno.Text)
                cmd.Parameters.AddWithValue("@testname", cmbtestname.Text)
                cmd.Parameters.AddWithValue("@testid", txttestid.Text)
                cmd.Parameters.AddWithValue("@group", cmbgroup.Text)
                cmd.Parameters.AddWithValue("@code", txtcode.Text)
                cmd.Parameters.AddWithValue("@testcharge", txttestcharge.Text)
                cmd.Parameters.AddWithValue("@tax", cmbtax.Text)
                cmd.Parameters.AddWithValue("@netcost", txtnetcost.Text)
                cmd.Parameters.AddWithValue("@nameof", cmbnameof.Text)
                cmd.Parameters.AddWithValue("@personname", cmbpersonname.Text)

                cmd.ExecuteNonQuery()
                Dim k As Integer
                For k = 0 To MaskedTextimetime.Rows.Count - 1

                    cmd = New OleDbCommand("insert into testdeonedetail values(?,?,?,?,?)", cnt, tx)
                    cmd.Parameters.AddWithValue("@value0", "" & MaskedTextimetime.Rows(k).Cells(0).Value)
                    cmd.Parameters.AddWithValue("@value1", "" & MaskedTextimetime.Rows(k).Cells(1).Value)
                    cmd.Parameters.AddWithValue("@value2", "" & MaskedTextimetime.Rows(k).Cells(2).Value)
                    cmd.Parameters.AddWithValue("@regno", cmbregno.Text)
                    cmd.Parameters.AddWithValue("@testid", txttestid.Text)

                    cmd.ExecuteNonQuery()
                Next
                tx.Commit()
                tx = Nothing
                reportdoneprint()
            Catch ex As Exception
                If tx IsNot Nothing Then tx.Rollback()

                MsgBox(ex.Message)

            End Try
        End If

    End Sub
    ''' <summary>
    ''' F3 shows the patient search panel, empties lblsearch, and reloads every registration row
    ''' into the grid, so records added since the form opened appear. Focus then moves into the
    ''' grid.
    ''' </summary>
    Private Sub cmbidnumber_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbidnumber.KeyDown
        If e.KeyCode = Keys.F3 Then
            grouppatient.Show()
            lblsearch.Text = ""
            DataGridView1idnumber.Rows.Clear()
            cmd = New OleDbCommand("select * from registration", cnt)

            reader = cmd.ExecuteReader

            While reader.Read

                DataGridView1idnumber.Rows.Add(reader(2), reader(5), reader(1), reader(12), reader(8), reader(10))

            End While

            reader.Close()
            DataGridView1idnumber.Select()

        End If
    End Sub
    Private Sub cmbidnumber_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbidnumber.Leave

    End Sub

End Class
