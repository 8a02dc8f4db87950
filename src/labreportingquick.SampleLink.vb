' Loads a lab sample's booking and its test rows into the form, lets the user search test groups
' and add them to the booking grid, and saves entered results for a report. samplelink fills the
' patient and payment fields from sampleentry by cmbregno.Text, then fills DataGridView1username
' from sampledetails. Typing in TextBox5 filters DataGridView1group, and Enter in TextBox5 or in
' that grid adds the chosen group's rows and calls testcalu. Button3 writes each result row into
' newtestdonedetail, updating it if present and inserting it otherwise, then updates the report
' header in newtestdonereport. Every method shares the form-level cmd, reader and cnt, so each
' reader is closed before the next command runs on that connection.
Imports System.Data.OleDb

Partial Public Class labreportingquick
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Group search box: TextChanged refills DataGridView1group with names containing its text, and
    ''' Enter adds the selected group to the booking grid.
    ''' </summary>
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Booking grid of tests for the sample; column 2 holds the group name used by the duplicate
    ''' checks, and rows come either from sampledetails or from testgroupname.
    ''' </summary>
    Friend WithEvents DataGridView1username As System.Windows.Forms.DataGridView
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The payment fields below are filled from fixed column positions of sampleentry by
    ''' samplelink.
    ''' </summary>
    Friend WithEvents txtpaidamt As System.Windows.Forms.TextBox
    Friend WithEvents txtamount As System.Windows.Forms.TextBox
    Friend WithEvents txtdue As System.Windows.Forms.TextBox
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox
    Friend WithEvents txtdisamt As System.Windows.Forms.TextBox
    Friend WithEvents txtdisper As System.Windows.Forms.TextBox
    Friend WithEvents cmbotherpaytype As System.Windows.Forms.ComboBox
    Friend WithEvents txtotherpay As System.Windows.Forms.TextBox
    Friend WithEvents txtcashpay As System.Windows.Forms.TextBox
    Friend WithEvents txtregmaxbillno As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress1 As System.Windows.Forms.TextBox
    Friend WithEvents cmbtitle As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label

    ''' <summary>
    ''' Fills the form from the first sampleentry row whose patientregno equals cmbregno.Text. If no
    ''' row matches, or a read column is DBNull, the assignment raises, the Catch shows the message,
    ''' and fields not yet reached keep their earlier values, including the zeros set just below.
    ''' </summary>
    Sub samplelink()
        DataGridView1testbooking.Hide()
        Try
            Button1.Hide()
            Button7.Show()
            Button8.Show()
            txtdisper.Enabled = False
            txtpaidamt.Enabled = False
            ' Reset to 0 first so a load that fails before those columns are read still leaves
            ' numeric text in the payment boxes.
            txtpaidamt.Text = 0
            txtcashpay.Text = 0
            txtotherpay.Text = 0
            DataGridView1username.Rows.Clear()
            DataGridView1username.Show()
            GroupBox6.Show()
            Dim ds As New DataSet
            Dim da As OleDbDataAdapter
            Dim cb As OleDbCommandBuilder
            ' OleDb binds "?" placeholders by their position, not by name, so parameters must be
            ' added in the order the placeholders appear.
            Dim sd As String = "select * from sampleentry where patientregno=?"
            da = New OleDbDataAdapter(sd, cnt)
            da.SelectCommand.Parameters.AddWithValue("?", cmbregno.Text)
            cb = New OleDbCommandBuilder(da)
            da.Fill(ds, "sampleentry")
            ' Columns are read by ordinal position, so reordering the sampleentry table changes
            ' which value lands in which control; columns 10, 18 and 20 to 26 are not read.
            datetimepicker1estbooking.Text = ds.Tables(0).Rows(0).Item(1)
            txtpatientname.Text = ds.Tables(0).Rows(0).Item(2)
            txtage.Text = ds.Tables(0).Rows(0).Item(3)
            cmbyear.Text = ds.Tables(0).Rows(0).Item(4)
            cmbgender.Text = ds.Tables(0).Rows(0).Item(5)
            txtmobileno.Text = ds.Tables(0).Rows(0).Item(6)
            cmbtitle.Text = ds.Tables(0).Rows(0).Item(7)
            txtaddress1.Text = ds.Tables(0).Rows(0).Item(8)
            cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
            txtamount.Text = ds.Tables(0).Rows(0).Item(11)
            txtdisper.Text = ds.Tables(0).Rows(0).Item(12)
            txtdisamt.Text = ds.Tables(0).Rows(0).Item(13)
            txtnetamt.Text = ds.Tables(0).Rows(0).Item(14)
            txtpaidamt.Text = ds.Tables(0).Rows(0).Item(15)
            txtdue.Text = ds.Tables(0).Rows(0).Item(16)
            DateTimePicker1.Text = ds.Tables(0).Rows(0).Item(17)
            ' Sets a label on lanviniapathoerp, outside this form.
            lanviniapathoerp.lblusernamepatho.Text = ds.Tables(0).Rows(0).Item(19)
            txtcashpay.Text = ds.Tables(0).Rows(0).Item(27)
            txtotherpay.Text = ds.Tables(0).Rows(0).Item(28)
            cmbotherpaytype.Text = ds.Tables(0).Rows(0).Item(29)
            ' The entry number is column 0 and is set only after every other column has loaded.
            cmbsampleentryno.Text = ds.Tables(0).Rows(0).Item(0)

            ' Loads every test line booked under the same registration number into the booking
            ' grid.
            cmd = New OleDbCommand("select * from sampledetails where regno=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read()
                ' The grid row is "DEL" in the first cell, then reader columns 0 to 7, a literal 0
                ' in place of column 8, then columns 9 and 13.
                Dim newrow As Object() = New Object() {"DEL", reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), 0, reader(9), reader(13)}
                DataGridView1username.Rows.Add(newrow)
                ' Overwritten on each row, so after the loop cmbregno and txtregmaxbillno hold the
                ' values from the last row read.
                cmbregno.Text = Convert.ToString(reader(7))
                txtregmaxbillno.Text = Convert.ToString(reader(13))
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Runs outside the Try, so the test-booking grid is hidden even when loading fails.
        DataGridView1testbooking.Hide()
    End Sub

    ''' <summary>
    ''' Saves every row of DataGridView1result for the current registration and report number,
    ''' matching on regno, testdonreg and the parameter in cell 0, then updates the report header.
    ''' Any exception stops the loop, leaving rows already written saved, and skips the header
    ''' update.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            For i As Integer = 0 To DataGridView1result.Rows.Count - 1
                cmd = New OleDbCommand("select * from newtestdonedetail where regno=? and testdonreg=? and parameter=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(0).Value))
                ' This reader only tests whether a matching row exists; it is closed before the
                ' update or insert because the connection is shared with it.
                reader = cmd.ExecuteReader
                If reader.HasRows Then
                    reader.Close()
                    ' Twelve placeholders, bound in order: nine SET values from cells 0, 1, 2, 6,
                    ' 7, 8, 9 and 11 plus the patient name, then the three WHERE keys.
                    ' parameter2print is fixed at '0', and cells 3, 4 and 5 are not written on
                    ' update.
                    cmd = New OleDbCommand("update newtestdonedetail set parameter=?,normalvalue=?,result=?,uppervalue=?,lowervalue=?,unitname=?,ascno=?,parameter2print='" & 0 & "',remarks1=?,patientname=? where regno=? and testdonreg=? and parameter=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(1).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(2).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(6).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(7).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(8).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(9).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(11).Value))
                    cmd.Parameters.AddWithValue("?", txtpatientname.Text)
                    cmd.Parameters.AddWithValue("?", cmbregno.Text)
                    cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(0).Value))
                    cmd.ExecuteNonQuery()
                Else
                    reader.Close()
                    ' Inserts by column position into all fourteen columns: thirteen bound values,
                    ' with the literal '0' as the eleventh.
                    cmd = New OleDbCommand("insert into newtestdonedetail values(?,?,?,?,?,?,?,?,?,?,'" & 0 & "',?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(1).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(2).Value))
                    cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(4).Value))
                    cmd.Parameters.AddWithValue("?", cmbregno.Text)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(6).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(7).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(8).Value))
                    ' Val keeps only the leading number, so "12abc" is stored as "12" and an empty
                    ' or non-numeric cell as "0".
                    cmd.Parameters.AddWithValue("?", CStr(Val(DataGridView1result.Rows(i).Cells(9).Value)))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(11).Value))
                    cmd.Parameters.AddWithValue("?", txtpatientname.Text)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(18).Value))
                    cmd.ExecuteNonQuery()
                End If
                reader.Close()
            Next
            ' Eight placeholders in order: datereport, doctorname, patientname, address1, age,
            ' sex, idno, then reportregno in the WHERE. reporttime and remarks are fixed literals.
            cmd = New OleDbCommand("update newtestdonereport set datereport=?,reporttime='" & 0 & "',doctorname=?,remarks='" & "not defult remarks save" & "',patientname=?,address1=?,age=?,sex=?,idno=? where reportregno=?", cnt)
            cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
            cmd.Parameters.AddWithValue("?", cmbrefby.Text)
            cmd.Parameters.AddWithValue("?", txtpatientname.Text)
            ' address1 of a report header holds the name-of-test text: saveprint stores it there
            ' and cmbtestregnumber_SelectedIndexChanged reads it back into txtnameoftest.
            cmd.Parameters.AddWithValue("?", txtnameoftest.Text)
            cmd.Parameters.AddWithValue("?", txtage.Text)
            cmd.Parameters.AddWithValue("?", cmbgender.Text)
            ' idno receives the patient registration number, and the header row is found by
            ' cmbtestregnumber.
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
            cmd.ExecuteNonQuery()
            MsgBox("<-- Success -->")
            ' Button6 is shown only when every write above succeeded.
            Button6.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Enter moves focus to the patient name; other keys do nothing.
    ''' </summary>
    Private Sub txtcollectiondate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            txtpatientname.Select()
        Else
        End If

    End Sub

    Private Sub txtcollectiondate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' When checked, rebuilds the report-number list, clearing it first so repeated checks add no
    ''' duplicates, and orders it by reportregno descending; when unchecked, only hides the list.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            cmbtestregnumber.Items.Clear()
            cmd = New OleDbCommand("select distinct reportregno from newtestdonereport order by reportregno desc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read()
                cmbtestregnumber.Items.Add(reader(0))
            Loop
            reader.Close()
            cmbtestregnumber.Show()
        Else
            cmbtestregnumber.Hide()
        End If
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2selectedtest.CellContentClick

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' F3 opens testgroupname as an owned form in "New Group" mode with its grid disabled, Down
    ''' moves focus into the group list, and Enter runs the add-test flow.
    ''' </summary>
    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox5.KeyDown
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(testgroupname)
            testgroupname.Show()
            testgroupname.Label5.Text = "New Group"
            testgroupname.DataGridView1.Enabled = False
        End If
        If e.KeyCode = Keys.Down Then
            DataGridView1group.Select()
        End If
        If e.KeyCode = Keys.Enter Then
            ' An entry number is required: empty, "0" or a single space are rejected, while other
            ' blank text such as two spaces passes.
            If cmbsampleentryno.Text = "" Or cmbsampleentryno.Text = "0" Or cmbsampleentryno.Text = " " Then
                MsgBox("<-- Please Check Entry No -->")
                cmbsampleentryno.Select()
            Else
                If DataGridView1group.Rows.Count = 0 Then
                    TextBox5.Select()
                Else
                    ' The test name is set only when the first cell of the current row is the
                    ' selected cell.
                    If DataGridView1group.CurrentRow.Cells(0).Selected = True Then
                        txtnameoftest.Text = "Test Under Of " & DataGridView1group.CurrentRow.Cells(0).Value
                    End If
                    ' The duplicate check only warns; the user can still add the same group at the
                    ' prompt below.
                    For j As Integer = 0 To DataGridView1username.Rows.Count - 1
                        If DataGridView1group.CurrentRow.Cells(0).Value = DataGridView1username.Rows(j).Cells(2).Value Then
                            MsgBox("< Dublicate Test > " & DataGridView1group.CurrentRow.Cells(0).Value)
                        End If
                    Next
                    ' With an empty search and tests already booked, answering Yes moves focus to
                    ' Button5 and leaves before any test is added.
                    If TextBox5.Text = "" And DataGridView1username.Rows.Count > 0 Then
                        If MsgBox("Do You Want Find Report", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                            Button5.Select()
                            Exit Sub
                        End If
                    End If

                    DataGridView1username.Show()

                    GroupBox6.Show()
                    If MsgBox("Do You Want To Add Test", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                        ' Adds one booking row per testgroupname record with this name, putting
                        ' rateper into both the third and fourth columns after the name and
                        ' stamping it with the entry number, booking date, patient name and
                        ' registration number.
                        cmd = New OleDbCommand("select id,groupname,rateper from testgroupname where groupname=?", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1group.CurrentRow.Cells(0).Value))
                        reader = cmd.ExecuteReader
                        Do While reader.Read()
                            DataGridView1username.Rows.Add("Del", reader(0), reader(1), reader(2), reader(2), cmbsampleentryno.Text, datetimepicker1estbooking.Text, txtpatientname.Text, cmbregno.Text)
                        Loop
                        reader.Close()
                        ' Restores the full group list after an add; clearing TextBox5 next also
                        ' fires TextChanged, which rebuilds it again with the pattern "%%", but
                        ' only when the box held text.
                        DataGridView1group.Rows.Clear()
                        cmd = New OleDbCommand("select groupname from testgroupname order by groupname asc", cnt)
                        reader = cmd.ExecuteReader
                        Do While reader.Read()
                            DataGridView1group.Rows.Add(reader(0))
                        Loop
                        reader.Close()
                        TextBox5.Text = ""

                    End If

                    ' testcalu runs whether or not the user agreed to add the test.
                    Call testcalu()
                    TextBox5.Select()

                End If

            End If


        Else
        End If
    End Sub

    ''' <summary>
    ''' Runs a LIKE query on every text change; typing "lip" searches for "%lip%", so names
    ''' containing the text anywhere match, and empty text matches every non-null name.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        DataGridView1group.Rows.Clear()
        cmd = New OleDbCommand("select groupname from testgroupname where groupname like ? order by groupname asc", cnt)
        cmd.Parameters.AddWithValue("?", "%" & TextBox5.Text & "%")
        reader = cmd.ExecuteReader
        Do While reader.Read()
            DataGridView1group.Rows.Add(reader(0))
        Loop
        reader.Close()
    End Sub

    Private Sub DataGridView1group_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1group.CellContentClick

    End Sub

    ''' <summary>
    ''' F3 opens testgroupname in "New Group" mode. F4 opens it in "Update Group" mode, filled from
    ''' the current group's record; if several records share that name, the last one read wins.
    ''' Enter runs the same add flow as TextBox5 but without the entry-number check, the find-report
    ''' prompt or the list refresh.
    ''' </summary>
    Private Sub DataGridView1group_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1group.KeyDown
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(testgroupname)
            testgroupname.Show()
            testgroupname.Label5.Text = "New Group"
            testgroupname.DataGridView1.Enabled = False
        End If
        If e.KeyCode = Keys.F4 AndAlso DataGridView1group.CurrentRow IsNot Nothing Then
            Me.AddOwnedForm(testgroupname)
            testgroupname.Show()
            testgroupname.Label5.Text = "Update Group"
            testgroupname.txtgroupname.Text = DataGridView1group.CurrentRow.Cells(0).Value
            cmd = New OleDbCommand("select titlename,rateper,printfomatename,id,groupname from testgroupname where groupname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1group.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read()
                testgroupname.txttitle.Text = reader(0)
                testgroupname.txtrate.Text = reader(1)
                testgroupname.txtprintformatr.Text = reader(2)
                testgroupname.txtidno.Text = reader(3)
                testgroupname.txtgroupnameselect.Text = reader(4)
            Loop
            reader.Close()
        End If
        If e.KeyCode = Keys.Enter AndAlso DataGridView1group.CurrentRow IsNot Nothing Then
            If DataGridView1group.CurrentRow.Cells(0).Selected = True Then
                txtnameoftest.Text = "Test Under Of " & DataGridView1group.CurrentRow.Cells(0).Value
            End If

            For j As Integer = 0 To DataGridView1username.Rows.Count - 1
                If DataGridView1group.CurrentRow.Cells(0).Value = DataGridView1username.Rows(j).Cells(2).Value Then
                    MsgBox("< Dublicate Test > " & DataGridView1group.CurrentRow.Cells(0).Value)
                End If
            Next
            DataGridView1username.Show()


            If MsgBox("Do You Want To Add Test", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                cmd = New OleDbCommand("select id,groupname,rateper from testgroupname where groupname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1group.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read()
                    DataGridView1username.Rows.Add("Del", reader(0), reader(1), reader(2), reader(2), cmbsampleentryno.Text, datetimepicker1estbooking.Text, txtpatientname.Text, cmbregno.Text)
                Loop
                reader.Close()
            End If
            Call testcalu()
            TextBox5.Select()
            ' Clearing the search text triggers TextChanged, which refills the group list.
            TextBox5.Text = ""
        Else
        End If
    End Sub

    Private Sub DataGridView1username_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1username.CellContentClick

    End Sub
    ''' <summary>
    ''' Enter sends a Tab so focus moves to the next control in tab order.
    ''' </summary>
    Private Sub txtpatientname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
End Class
