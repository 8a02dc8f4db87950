' Lists test reports from newtestdonereport in DataGridView1: first those dated on the home page's
' picker, then those found by patient-name or id search as the user types. Clicking a row's PRINT
' REPORT cell copies that row into the form's fields and loads its test detail rows. It then
' refills the two print staging tables with just that patient and opens newtestlistview with the
' patient's distinct tests. Pressing Enter on the report number cell opens a newtestdone form for
' that number. Every query shares connection.cmd, connection.reader and connection.cnt, so each
' handler closes its reader before the next command reuses them.
Imports System.Data.OleDb
Imports System.Data.Sql
Public Class patientwisetest

    Private Sub patientwisetest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            DataGridView1.Rows.Clear()
            ' Both ends of BETWEEN are the same date, so only reports whose datereport falls on
            ' the picker's day are listed; the date is written month-day-year inside # signs as a
            ' date literal.
            connection.cmd = New OleDbCommand("select patientname,idno,reportregno,address1,mobno,age,sex,doctorname from newtestdonereport where datereport between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                ' Column 0 holds the fixed "PRINT REPORT" label, so the eight query columns land
                ' in cells 1 to 8: name 1, idno 2, reportregno 3, address 4, mobile 5, age 6, sex
                ' 7, doctor 8. The click and key handlers below read cells by these positions.
                Me.DataGridView1.Rows.Add("PRINT REPORT", connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7))
            Loop
            ' The reader is closed here because the other handlers reuse the same shared reader
            ' and command on the same connection.
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on each change of the box's text, so each search uses the text as it now stands, with
    ''' the key just typed or deleted.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            DataGridView1.Rows.Clear()
            connection.cmd = New OleDbCommand("select patientname,idno,reportregno,address1,mobno,age,sex,doctorname from newtestdonereport where patientname like ?", connection.cnt)
            ' The text is wrapped in % on both sides, so it matches anywhere in the name: typing
            ' "ra" lists both a name starting with "Ra" and one ending in "ra".
            connection.cmd.Parameters.AddWithValue("?", "%" & TextBox1.Text & "%")
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                Me.DataGridView1.Rows.Add("PRINT REPORT", connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7))
            Loop
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Only a click on the label cell in column 0 acts; clicks on any other cell leave the form
        ' and print tables unchanged.
        If DataGridView1.CurrentRow.Cells(0).Selected = True Then
            ' The report number (cell 3) goes to cmbentryno and the idno (cell 2) to cmbregno; the
            ' detail query and the print inserts below rely on this mapping.
            cmbentryno.Text = DataGridView1.CurrentRow.Cells(3).Value
            cmbregno.Text = DataGridView1.CurrentRow.Cells(2).Value
            cmbgender.Text = DataGridView1.CurrentRow.Cells(7).Value
            txtname.Text = DataGridView1.CurrentRow.Cells(1).Value
            txtage.Text = DataGridView1.CurrentRow.Cells(6).Value
            txtaddress1.Text = DataGridView1.CurrentRow.Cells(4).Value
            cmbrefby.Text = DataGridView1.CurrentRow.Cells(8).Value
            MaskedTextimetime.Rows.Clear()
            ' The detail rows are matched by the report's idno as regno together with the patient
            ' name, so two patients sharing an id are kept apart.
            connection.cmd = New OleDbCommand("select * from newtestdonedetail where regno=? and patientname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(2).Value)
            connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells(1).Value))
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                ' Detail columns 0 to 7 fill cells 0 to 7; cell 8 gets a "Del" label and cell 9 a
                ' zero; detail column 8 goes to cell 10, which the print insert reads later.
                Me.MaskedTextimetime.Rows.Add(connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6), connection.reader.Item(7), "Del", 0, connection.reader.Item(8))
            Loop
            connection.reader.Close()

            ' Both print tables are emptied first, so after this click they hold only the selected
            ' patient's header and detail rows.
            connection.cmd = New OleDbCommand("delete from newtestdonereportprint", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("delete from newtestdonereportdetailprint", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            newtestlistview.DataGridView1.Rows.Clear()
            ' OleDb parameters are positional, so the seven AddWithValue calls below must stay in
            ' the order of the ? marks from left to right: entry no, pid, referring doctor, name,
            ' address, age, gender. All other columns get fixed literals or the booking picker's
            ' date.
            connection.cmd = New OleDbCommand("insert into newtestdonereportprint values(?,?,'" & datetimepicker1estbooking.Value.ToString("dd-MM-yyyy") & "','" & datetimepicker1estbooking.Text & "',?,'" & "no any" & "',?,?,'" & "no any" & "','" & "no any" & "','" & "no any" & "','" & "no any" & "','" & datetimepicker1estbooking.Value.ToString("dd-MM-yyyy") & "',?,?,'" & "0" & "','" & "0" & "','" & "0" & "','" & "0" & "','" & "0" & "','" & "test name" & "','" & "0" & "','" & "no any" & "','" & "0" & "','" & "0" & "','" & "0" & "','" & "0" & "','" & "0" & "','" & "no person" & "')", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", cmbentryno.Text)
            connection.cmd.Parameters.AddWithValue("?", txtpid.Text)
            connection.cmd.Parameters.AddWithValue("?", cmbrefby.Text)
            connection.cmd.Parameters.AddWithValue("?", txtname.Text)
            connection.cmd.Parameters.AddWithValue("?", txtaddress1.Text)
            connection.cmd.Parameters.AddWithValue("?", txtage.Text)
            connection.cmd.Parameters.AddWithValue("?", cmbgender.Text)
            connection.cmd.ExecuteNonQuery()
            For iii = 0 To MaskedTextimetime.Rows.Count - 1
            ' One print detail row is written per loaded detail row; the last two columns are
            ' always "0".
            connection.cmd = New OleDbCommand("insert into newtestdonereportdetailprint values(?,?,?,?,?,?,'" & 0 & "','" & 0 & "')", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", Convert.ToString(MaskedTextimetime.Rows(iii).Cells(0).Value))
            connection.cmd.Parameters.AddWithValue("?", Convert.ToString(MaskedTextimetime.Rows(iii).Cells(1).Value))
            connection.cmd.Parameters.AddWithValue("?", Convert.ToString(MaskedTextimetime.Rows(iii).Cells(2).Value))
            ' Every detail row is tagged with the selected report's number from cell 3, not with a
            ' value from the detail grid.
            connection.cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(3).Value)
            connection.cmd.Parameters.AddWithValue("?", MaskedTextimetime.Rows(iii).Cells(4).Value)
            connection.cmd.Parameters.AddWithValue("?", Convert.ToString(MaskedTextimetime.Rows(iii).Cells(10).Value))
            connection.cmd.ExecuteNonQuery()
            Next

            ' Hiding Button1 and showing Button2 sets newtestlistview up for this print path
            ' before it is shown.
            newtestlistview.Button1.Hide()
            newtestlistview.Button2.Show()
            Me.AddOwnedForm(newtestlistview)
            newtestlistview.Show()
            newtestlistview.DataGridView1.Rows.Clear()
            ' DISTINCT leaves one row per test id for the regno; the literal zeros only reserve
            ' columns 3 to 5, which the loop below fills with test details.
            connection.cmd = New OleDbCommand("select distinct ne.regno,0,ne.testidno,0,0,0 from newtestdonedetail ne where ne.regno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(2).Value)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                ' Cell 1 gets the report number from this form's grid, and the last cell is always
                ' 1.
                newtestlistview.DataGridView1.Rows.Add(connection.reader.Item(0), DataGridView1.CurrentRow.Cells(3).Value, connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), 1)
            Loop
            connection.reader.Close()
            For iii = 0 To newtestlistview.DataGridView1.Rows.Count - 1
                ' Each listed test id is looked up in testname to overwrite cells 3 to 5 with its
                ' name, check name and group; if no testname row matches, the zeros stay.
                connection.cmd = New OleDbCommand("select t.testname,t.nameofchech,t.testgroup from testname t where t.testid=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", newtestlistview.DataGridView1.Rows(iii).Cells(2).Value)
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read = True
                    newtestlistview.DataGridView1.Rows(iii).Cells(3).Value = connection.reader.Item(0)
                    newtestlistview.DataGridView1.Rows(iii).Cells(4).Value = connection.reader.Item(1)
                    newtestlistview.DataGridView1.Rows(iii).Cells(5).Value = connection.reader.Item(2)
                Loop
                connection.reader.Close()
            Next

        End If

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub cmbrefby_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbrefby.SelectedIndexChanged

    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Try
            DataGridView1.Rows.Clear()
            ' Unlike the name search this is an exact match on idno, so a partly typed id lists
            ' nothing until the whole id is entered.
            connection.cmd = New OleDbCommand("select patientname,idno,reportregno,address1,mobno,age,sex,doctorname from newtestdonereport where idno=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", TextBox2.Text)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                Me.DataGridView1.Rows.Add("PRINT REPORT", connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7))
            Loop
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub DataGridView1_CellErrorTextChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellErrorTextChanged

    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter only acts when the report number cell (column 3) is selected.
            If DataGridView1.CurrentRow.Cells(3).Selected = True Then
                Dim newtst As New newtestdone
                Me.AddOwnedForm(newtst)
                newtst.Show()
                ' The number is set after Show, so newtestdone's Load has already run by the time
                ' cmbtestregnumber receives it.
                newtst.cmbtestregnumber.Text = DataGridView1.CurrentRow.Cells(3).Value
            End If
        End If
    End Sub
End Class
