' Handles data entry for a test-done report form. Pressing Enter in many inputs sends a Tab so
' focus moves forward. Button1 saves one testdonereport header row and one testdeonedetail row per
' grid row inside a single transaction, then clears the patient fields and advances the
' registration number. Two popup panels (grouppatient and groupregno) hold grids that work as pick
' lists: Enter copies the selected first cell back into cmbidnumber or cmbregno. The id grid also
' runs an incremental search whose text builds up in lblsearch. Every query shares the class-level
' cmd, reader and cnt members, so each reader must be closed before the next command runs on cnt.
Partial Public Class testdonereport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pressing Enter sends a Tab keystroke, so focus moves to the next control in tab order. The
    ''' other KeyDown handlers that call SendKeys.Send("{tab}") work the same way.
    ''' </summary>
    Private Sub txtfillresult15_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult16_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult17_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult18_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult19_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult20_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult21_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult22_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult23_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult24_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult25_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtfillresult26_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtfillresult26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub normaledit2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub normaledit2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Reads every row of companyinfo and, for each one, inserts a new row that holds its first
    ''' three columns in r51, r52 and r53. The inserts run while the reader is still open on the
    ''' same connection. Any conversion or database error is shown in a message box.
    ''' </summary>
    Sub companyinfo()
        Try
            ' These are Integer variables, so columns 0 to 2 must convert to whole numbers. A
            ' non-numeric value throws an exception that reaches the Catch below.
            Dim codename1, codename2, codename3 As Integer
            cmd = New OleDb.OleDbCommand("select * from companyinfo", cnt)

            reader = cmd.ExecuteReader
            While reader.Read
                codename3 = reader.Item(0)
                codename1 = reader.Item(1)
                codename2 = reader.Item(2)

                ' The three integers are joined into the SQL as quoted text literals, for example
                ' 7 becomes '7'. They are not passed as parameters.
                cmd = New OleDb.OleDbCommand("insert into companyinfo(r51,r52,r53) values('" & codename3 & "','" & codename1 & "','" & codename2 & "')", cnt)
                cmd.ExecuteNonQuery()
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    Private Sub DataGridView1testdetail_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MaskedTextimetime.CellContentClick

    End Sub

    ''' <summary>
    ''' Delete removes the selected result row only after a Yes answer. The Rows.Count check avoids
    ''' calling Remove on an empty grid.
    ''' </summary>
    Private Sub DataGridView1testdetail_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MaskedTextimetime.KeyDown
        If e.KeyCode = Keys.Delete Then
            If MsgBox("DO YOU WANT TO REMOVE THIS ROW", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If MaskedTextimetime.Rows.Count > 0 Then
                    MaskedTextimetime.Rows.Remove(MaskedTextimetime.CurrentRow)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves after a Yes answer. OleDb ignores parameter names and binds each ? by position, so the
    ''' 29 AddWithValue calls must stay in the exact column order of testdonereport. Adding or
    ''' reordering a column there means changing both the ? list and this sequence.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            Dim tx As OleDb.OleDbTransaction = Nothing
            Try
                tx = cnt.BeginTransaction()
                cmd = New OleDb.OleDbCommand("insert into testdonereport values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt, tx)
                cmd.Parameters.AddWithValue("@regno", cmbregno.Text)
                cmd.Parameters.AddWithValue("@idnumber", cmbidnumber.Text)
                ' Dates are stored as text in dd-MM-yyyy form: a two-digit zero-padded day and
                ' month, then a four-digit year. The same format is used for the date of birth
                ' below.
                cmd.Parameters.AddWithValue("@reportdate", DateTimePicker1reportdate.Value.ToString("dd-MM-yyyy"))
                cmd.Parameters.AddWithValue("@time", DateTimePicker1time.Text)
                cmd.Parameters.AddWithValue("@doctorname", cmbdoctorname.Text)
                cmd.Parameters.AddWithValue("@remarks", txtremarks1.Text)
                cmd.Parameters.AddWithValue("@name", txtname.Text)
                cmd.Parameters.AddWithValue("@address1", txtaddress1.Text)
                cmd.Parameters.AddWithValue("@city", txtcity.Text)
                cmd.Parameters.AddWithValue("@state", txtstate.Text)
                cmd.Parameters.AddWithValue("@mob1", txtmob1.Text)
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
                ' Each result row in the grid becomes one testdeonedetail row, tied to the report
                ' by regno and testid. All inserts run in one transaction, so an exception
                ' partway through rolls back the header and any earlier detail rows.
                ' The form is also not reset in that case.
                Dim incc As Integer = 0
                While (incc) <= (MaskedTextimetime.Rows.Count - 1)
                    cmd = New OleDb.OleDbCommand("insert into testdeonedetail values(?,?,?,?,?)", cnt, tx)
                    ' Appending an empty string turns a Nothing cell value into "", so a blank
                    ' cell is stored as empty text rather than as a null.
                    cmd.Parameters.AddWithValue("@cell0", MaskedTextimetime.Rows(incc).Cells(0).Value & "")
                    cmd.Parameters.AddWithValue("@cell1", MaskedTextimetime.Rows(incc).Cells(1).Value & "")
                    cmd.Parameters.AddWithValue("@cell2", MaskedTextimetime.Rows(incc).Cells(2).Value & "")
                    cmd.Parameters.AddWithValue("@regno", cmbregno.Text)
                    cmd.Parameters.AddWithValue("@testid", txttestid.Text)
                    cmd.ExecuteNonQuery()
                    incc += 1
                End While
                ' The transaction is set to Nothing right after Commit. If a later reset step
                ' throws, the Catch then skips Rollback on a transaction that has already been
                ' committed.
                tx.Commit()
                tx = Nothing
                ' Only the patient fields, gender, height, weight, fee, nameof and the grid are
                ' reset. Id number, doctor, remarks, dates and the test fields keep their values
                ' for the next entry.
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
                ' Val reads the leading number, so "41" plus 1 gives 42 and the box shows "42".
                ' Text that does not start with a digit gives 0, so the next number becomes 1.
                cmbregno.Text = Val(cmbregno.Text) + Val(1)
                cmbregno.Focus()
            Catch ex As Exception
                ' tx is non-Nothing only when BeginTransaction succeeded and Commit has not yet
                ' run, so a rollback happens only for a transaction that is still open.
                If tx IsNot Nothing Then tx.Rollback()
                MsgBox(ex.Message)
            End Try


        End If
    End Sub

    Private Sub DateTimePicker1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1time.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1time.ValueChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Making mergetest an owned form keeps it above this form and minimizes or closes it along
        ' with this form.
        AddOwnedForm(mergetest)
        mergetest.Show()


        ' Val keeps only the numeric part of the id, so "12" queries customerid=12 and an empty
        ' box queries customerid=0. Only a number is concatenated into the SQL.
        cmd = New OleDb.OleDbCommand("select customerid,reportregno,idno,testname,nameof,[group] from testdonereport where customerid=" & Val(cmbidnumber.Text) & "", cnt)

        reader = cmd.ExecuteReader()
        Do While reader.Read
            With mergetest.DataGridView1.Rows
                ' Each row gets the constant 1 in its first cell, then customerid, reportregno,
                ' idno, testname and nameof. The selected [group] column, reader(5), is not added.
                ' New rows are appended without clearing the rows already in the grid.
                .Add(1, reader(0), reader(1), reader(2), reader(3), reader(4))
            End With
        Loop
        reader.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Hides the patient search panel without changing cmbidnumber.
        grouppatient.Hide()
    End Sub

    Private Sub DataGridView1idnumber_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1idnumber.CellContentClick

    End Sub

    ''' <summary>
    ''' Escape closes the panel and returns focus to cmbidnumber. Enter copies the current row's
    ''' first cell into cmbidnumber, then sends Tab from cmbidnumber so focus moves past the field
    ''' that was just filled.
    ''' </summary>
    Private Sub DataGridView1idnumber_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1idnumber.KeyDown
        If e.KeyCode = Keys.Escape Then
            grouppatient.Hide()
            cmbidnumber.Focus()
        End If
        If e.KeyCode = Keys.Enter AndAlso DataGridView1idnumber.CurrentRow IsNot Nothing Then
            cmbidnumber.Text = DataGridView1idnumber.CurrentRow.Cells(0).Value
            cmbidnumber.Select()
            grouppatient.Hide()
            SendKeys.Send("{tab}")
        End If

    End Sub

    ''' <summary>
    ''' Builds the search text one keystroke at a time in lblsearch. Control characters other than
    ''' Backspace are ignored, and Backspace removes the last character. The registration table is
    ''' then queried again, using the column that holds the grid's current cell to pick the search
    ''' field.
    ''' </summary>
    Private Sub DataGridView1idnumber_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1idnumber.KeyPress
        If Char.IsControl(e.KeyChar) AndAlso Asc(e.KeyChar) <> Keys.Back Then
            Exit Sub
        ElseIf Asc(e.KeyChar) = Keys.Back Then
            If Not lblsearch.Text = "" Then
                lblsearch.Text = lblsearch.Text.Remove(lblsearch.Text.Count - 1, 1)
            End If
        Else
            lblsearch.Text &= e.KeyChar


        End If

        'search the patient name 
        Dim colindex As Integer = 0
        ' When the previous search left the grid empty, colindex stays 0 and no column query runs.
        ' For example, after typing "zz" finds nothing, further keys only lengthen lblsearch.
        ' Pressing Backspace until it is empty reloads all rows below and selects column 0.
        If DataGridView1idnumber.Rows.Count > 0 Then
            colindex = DataGridView1idnumber.CurrentCell.ColumnIndex

            If colindex = 0 Then
                ' Column 0 does an exact numeric match through Val: "15" searches regid=15, and
                ' letters give 0. The other searchable columns (1, 3, 4 and 5) do prefix matches.
                ' Column 2 has no search.
                cmd = New OleDb.OleDbCommand("select * from registration where regid =" & Val(lblsearch.Text) & "", cnt)

                reader = cmd.ExecuteReader()
                DataGridView1idnumber.Rows.Clear()

                While reader.Read

                    ' Every branch fills the six grid columns from registration columns 2, 5, 1,
                    ' 12, 8 and 10, in that order. A change to this mapping must be repeated in
                    ' all six places in this method.
                    DataGridView1idnumber.Rows.Add(reader(2), reader(5), reader(1), reader(12), reader(8), reader(10))
                End While
                reader.Close()
                If DataGridView1idnumber.Rows.Count > 0 Then
                    ' Putting the current cell on row 0 in the searched column keeps colindex the
                    ' same on the next keystroke, so typing keeps searching the same field.
                    DataGridView1idnumber.CurrentCell = DataGridView1idnumber.Rows(0).Cells(0)
                End If
            End If
            If colindex = 1 Then
                cmd = New OleDb.OleDbCommand("select * from registration where namepatient like ?", cnt)
                ' A % is appended so the text matches as a prefix. For example, typing "ra" in the
                ' name column passes "ra%", which matches names that start with ra.
                cmd.Parameters.AddWithValue("@search", lblsearch.Text & "%")
                reader = cmd.ExecuteReader()
                DataGridView1idnumber.Rows.Clear()

                While reader.Read

                    DataGridView1idnumber.Rows.Add(reader(2), reader(5), reader(1), reader(12), reader(8), reader(10))
                End While
                reader.Close()
                If DataGridView1idnumber.Rows.Count > 0 Then
                    DataGridView1idnumber.CurrentCell = DataGridView1idnumber.Rows(0).Cells(1)
                End If
            End If
            If colindex = 3 Then
                cmd = New OleDb.OleDbCommand("select * from registration where mob1 like ?", cnt)
                cmd.Parameters.AddWithValue("@search", lblsearch.Text & "%")
                reader = cmd.ExecuteReader()
                DataGridView1idnumber.Rows.Clear()

                While reader.Read

                    DataGridView1idnumber.Rows.Add(reader(2), reader(5), reader(1), reader(12), reader(8), reader(10))
                End While
                reader.Close()
                If DataGridView1idnumber.Rows.Count > 0 Then
                    DataGridView1idnumber.CurrentCell = DataGridView1idnumber.Rows(0).Cells(3)
                End If
            End If
            If colindex = 4 Then
                cmd = New OleDb.OleDbCommand("select * from registration where address1 like ?", cnt)
                cmd.Parameters.AddWithValue("@search", lblsearch.Text & "%")
                reader = cmd.ExecuteReader()
                DataGridView1idnumber.Rows.Clear()

                While reader.Read

                    DataGridView1idnumber.Rows.Add(reader(2), reader(5), reader(1), reader(12), reader(8), reader(10))
                End While
                reader.Close()
                If DataGridView1idnumber.Rows.Count > 0 Then
                    DataGridView1idnumber.CurrentCell = DataGridView1idnumber.Rows(0).Cells(4)
                End If

            End If
            If colindex = 5 Then
                cmd = New OleDb.OleDbCommand("select * from registration where city like ?", cnt)
                cmd.Parameters.AddWithValue("@search", lblsearch.Text & "%")
                reader = cmd.ExecuteReader()
                DataGridView1idnumber.Rows.Clear()

                While reader.Read

                    DataGridView1idnumber.Rows.Add(reader(2), reader(5), reader(1), reader(12), reader(8), reader(10))
                End While
                reader.Close()
                If DataGridView1idnumber.Rows.Count > 0 Then
                    DataGridView1idnumber.CurrentCell = DataGridView1idnumber.Rows(0).Cells(5)
                End If

            End If
        End If
        ' This runs after the column branch whenever the search text is empty, so clearing it
        ' always reloads the full registration list. In column 1, for instance, the "%" query runs
        ' first and this full query then replaces its rows.
        If lblsearch.Text = "" Then


            cmd = New OleDb.OleDbCommand("select * from registration", cnt)
            reader = cmd.ExecuteReader()
            DataGridView1idnumber.Rows.Clear()

            While reader.Read

                DataGridView1idnumber.Rows.Add(reader(2), reader(5), reader(1), reader(12), reader(8), reader(10))
            End While
            reader.Close()
            If DataGridView1idnumber.Rows.Count > 0 Then
                ' colindex is 0 here if the grid was empty before this keystroke, so the cursor
                ' lands on the first column.
                DataGridView1idnumber.CurrentCell = DataGridView1idnumber.Rows(0).Cells(colindex)
            End If
        End If

    End Sub

    Private Sub lblsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblsearch.Click
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Hides the registration number panel without changing cmbregno.
        groupregno.Hide()
    End Sub

    Private Sub DataGridView1regno_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1regno.CellContentClick

    End Sub

    ''' <summary>
    ''' Works like the id grid: Escape closes the panel and returns focus to cmbregno. Enter copies
    ''' the first cell of the current row into cmbregno and tabs on to the next control.
    ''' </summary>
    Private Sub DataGridView1regno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1regno.KeyDown
        If e.KeyCode = Keys.Escape Then
            groupregno.Hide()
            cmbregno.Focus()
        End If
        If e.KeyCode = Keys.Enter AndAlso DataGridView1regno.CurrentRow IsNot Nothing Then
            cmbregno.Text = DataGridView1regno.CurrentRow.Cells(0).Value
            cmbregno.Select()

            groupregno.Hide()
            SendKeys.Send("{tab}")
        End If
    End Sub

End Class
