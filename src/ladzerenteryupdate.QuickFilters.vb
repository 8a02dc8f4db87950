' Fills the account grid from the accountnameentry table, filtered by the account group in
' cmbgroupname. The buttons narrow it further by whether the GSTIN, mobile or DL number is filled
' in. The key handler and each button handler first clear DataGridView1 and reset txtnetamt to 0.
' They then run one or two parameterized OleDb queries over the shared cnt connection through the
' shared cmd and reader fields, adding eight columns per row in the order idno, accname, accgroup,
' add1, gstin, dlno, mob1, printingname. txtnetamt ends up holding the number of rows shown; the
' buttons refuse to query without a real group, while Enter on an empty group box loads every
' account.
Partial Public Class ladzerenteryupdate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter runs the search and other keys are ignored here. An empty group text loads all
    ''' accounts, and any other text loads just the rows whose accgroup equals that text exactly.
    ''' </summary>
    Private Sub cmbgroupname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgroupname.KeyDown
        If e.KeyCode = Keys.Enter Then
            DataGridView1.Rows.Clear()
            ' The count restarts at 0 so it stays 0 when the query returns no rows. The loop below
            ' overwrites it after each added row, so with 12 matching rows it ends at 12.
            txtnetamt.Text = 0
            If cmbgroupname.Text = "" Then
                cmd = New OleDb.OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                    txtnetamt.Text = DataGridView1.Rows.Count
                End While
                reader.Close()

            Else
                cmd = New OleDb.OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry where accgroup=?", cnt)
                ' OleDb binds parameters by position to the ? marks, so the name given here does
                ' not do the matching. Keep one AddWithValue per ? in the same order as the marks.
                cmd.Parameters.AddWithValue("@accgroup", cmbgroupname.Text)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                    txtnetamt.Text = DataGridView1.Rows.Count
                End While
                reader.Close()
            End If


        End If
    End Sub

    Private Sub cmbgroupname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbgroupname.SelectedIndexChanged


    End Sub

    ''' <summary>
    ''' Lists accounts of the chosen group whose gstin is anything other than '0'.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        DataGridView1.Rows.Clear()
        ' These run before the group check, so the checkbox and group box change even when the
        ' message below cancels the search.
        CheckBox1.Checked = True
        GroupBox1.Show()

        txtnetamt.Text = 0
        ' Either an empty box or the placeholder text counts as no group. The grid is already
        ' cleared and the count is 0, so nothing is shown until a group is picked.
        If cmbgroupname.Text = "" Or cmbgroupname.Text = "Select Group" Then
            MsgBox("<-- Please Select Account Group -->")
            cmbgroupname.Select()
        Else

            ' Unlike the mobile and DL filters, an empty gstin is not excluded here, so a blank
            ' GSTIN passes this filter.
            cmd = New OleDb.OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry where accgroup=? and gstin<>'0'", cnt)
            cmd.Parameters.AddWithValue("@accgroup", cmbgroupname.Text)

            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                txtnetamt.Text = DataGridView1.Rows.Count
            End While
            reader.Close()

        End If

    End Sub

    ''' <summary>
    ''' Counterpart of Button6: lists just the accounts of the group whose gstin is exactly '0'.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        DataGridView1.Rows.Clear()
        CheckBox1.Checked = True
        GroupBox1.Show()

        txtnetamt.Text = 0
        If cmbgroupname.Text = "" Or cmbgroupname.Text = "Select Group" Then
            MsgBox("<-- Please Select Account Group -->")
            cmbgroupname.Select()
        Else

            cmd = New OleDb.OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry where accgroup=? and gstin='0'", cnt)
            cmd.Parameters.AddWithValue("@accgroup", cmbgroupname.Text)

            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                txtnetamt.Text = DataGridView1.Rows.Count
            End While
            reader.Close()

        End If
    End Sub

    ''' <summary>
    ''' Lists accounts of the group that have a mobile number in mob1.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        DataGridView1.Rows.Clear()
        CheckBox1.Checked = True
        GroupBox1.Show()

        txtnetamt.Text = 0
        If cmbgroupname.Text = "" Or cmbgroupname.Text = "Select Group" Then
            MsgBox("<-- Please Select Account Group -->")
            cmbgroupname.Select()
        Else

            ' Both '0' and empty text are excluded here, so an empty mob1 counts as having no number.
            cmd = New OleDb.OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry where accgroup=? and mob1<>'0' and mob1<>''", cnt)
            cmd.Parameters.AddWithValue("@accgroup", cmbgroupname.Text)

            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                txtnetamt.Text = DataGridView1.Rows.Count
            End While
            reader.Close()

        End If
    End Sub

    ''' <summary>
    ''' Lists accounts with no mobile number, taken as mob1 equal to '0' or empty. Two queries
    ''' append their rows to the same grid.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        DataGridView1.Rows.Clear()
        CheckBox1.Checked = True
        GroupBox1.Show()

        txtnetamt.Text = 0
        If cmbgroupname.Text = "" Or cmbgroupname.Text = "Select Group" Then
            MsgBox("<-- Please Select Account Group -->")
            cmbgroupname.Select()
        Else

            cmd = New OleDb.OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry where accgroup=? and mob1='0'", cnt)
            cmd.Parameters.AddWithValue("@accgroup", cmbgroupname.Text)

            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                txtnetamt.Text = DataGridView1.Rows.Count
            End While
            ' The first reader is closed before the second command executes on the same
            ' connection, because an OleDb connection serves one open reader at a time.
            reader.Close()

            ' These rows are appended after the '0' rows without clearing the grid, so the count
            ' keeps climbing: 3 rows with '0' and 2 empty give 5. A NULL mob1 matches neither
            ' query under SQL comparison rules.
            cmd = New OleDb.OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry where accgroup=? and mob1=''", cnt)
            cmd.Parameters.AddWithValue("@accgroup", cmbgroupname.Text)

            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                txtnetamt.Text = DataGridView1.Rows.Count
            End While
            reader.Close()

        End If

    End Sub

    ''' <summary>
    ''' Lists accounts that have a DL number, excluding both '0' and empty dlno, in the same way as
    ''' Button8.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        DataGridView1.Rows.Clear()
        CheckBox1.Checked = True
        GroupBox1.Show()

        txtnetamt.Text = 0
        If cmbgroupname.Text = "" Or cmbgroupname.Text = "Select Group" Then
            MsgBox("<-- Please Select Account Group -->")
            cmbgroupname.Select()
        Else

            cmd = New OleDb.OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry where accgroup=? and dlno<>'0' and dlno<>''", cnt)
            cmd.Parameters.AddWithValue("@accgroup", cmbgroupname.Text)

            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                txtnetamt.Text = DataGridView1.Rows.Count
            End While
            reader.Close()

        End If

    End Sub

    ''' <summary>
    ''' Lists accounts without a DL number, built like Button9 from a '0' pass followed by an empty
    ''' pass.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        DataGridView1.Rows.Clear()
        CheckBox1.Checked = True
        GroupBox1.Show()

        txtnetamt.Text = 0
        If cmbgroupname.Text = "" Or cmbgroupname.Text = "Select Group" Then
            MsgBox("<-- Please Select Account Group -->")
            cmbgroupname.Select()
        Else

            cmd = New OleDb.OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry where accgroup=? and dlno='0'", cnt)
            cmd.Parameters.AddWithValue("@accgroup", cmbgroupname.Text)

            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                txtnetamt.Text = DataGridView1.Rows.Count
            End While
            reader.Close()

            ' The second pass appends to the grid, so the count continues from where the first
            ' pass left it.
            cmd = New OleDb.OleDbCommand("select idno,accname,accgroup,add1,gstin,dlno,mob1,printingname from accountnameentry where accgroup=? and dlno=''", cnt)
            cmd.Parameters.AddWithValue("@accgroup", cmbgroupname.Text)

            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                txtnetamt.Text = DataGridView1.Rows.Count
            End While
            reader.Close()

        End If

    End Sub

End Class
