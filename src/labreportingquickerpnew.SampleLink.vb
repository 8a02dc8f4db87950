' Loads a saved sample entry by registration number into the patient and billing fields, then lets
' the user pick test groups from a searchable list into a selected-tests grid. The result grid can
' then be saved as per-parameter rows plus a report header. TextBox5 filters DataGridView1group on
' every change. Enter in either control copies the current group's id, name and rate into
' DataGridView1username. The handlers share the form-level cnt connection and the cmd and reader
' fields, and close the reader after reading so the next command on cnt can run.
Imports System.Data.OleDb

Partial Public Class labreportingquickerpnew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Search box for test group names: typing refilters DataGridView1group, and Enter adds the
    ''' current group to the selected-tests grid.
    ''' </summary>
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Grid of selected tests; column 2 holds the group name that the duplicate checks compare
    ''' against.
    ''' </summary>
    Friend WithEvents DataGridView1username As System.Windows.Forms.DataGridView
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents txtpaidamt As System.Windows.Forms.TextBox
    Friend WithEvents txtamount As System.Windows.Forms.TextBox
    Friend WithEvents txtdue As System.Windows.Forms.TextBox
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox
    Friend WithEvents txtdisamt As System.Windows.Forms.TextBox
    Friend WithEvents txtdisper As System.Windows.Forms.TextBox
    Friend WithEvents cmbotherpaytype As System.Windows.Forms.ComboBox
    Friend WithEvents txtotherpay As System.Windows.Forms.TextBox
    Friend WithEvents txtcashpay As System.Windows.Forms.TextBox


    ''' <summary>
    ''' Fills the form from the first sampleentry row whose patientregno equals cmbregno.Text, then
    ''' lists that registration's sampledetails rows in DataGridView1username. With no matching row,
    ''' Rows(0) throws and the catch shows the message.
    ''' </summary>
    Sub samplelink()


        DataGridView1testbooking.Hide()

        Try


            Button1.Hide()

            Button7.Show()
            Button8.Show()

            ' Paid, cash and other pay start at 0, but the load below overwrites them from columns
            ' 15, 27 and 28. The zeros remain only if loading fails before those lines.
            txtdisper.Enabled = False
            txtpaidamt.Enabled = False
            txtpaidamt.Text = 0
            txtcashpay.Text = 0
            txtotherpay.Text = 0
            DataGridView1username.Rows.Clear()
            DataGridView1username.Show()
            GroupBox6.Show()
            Dim dataset As New DataSet
            ' OleDb binds "?" placeholders by position, so the single AddWithValue below supplies
            ' the registration number.
            Dim dscreport As String = "select * from sampleentry where patientregno=?"
            Dim adp As OleDbDataAdapter = New OleDbDataAdapter(dscreport, cnt)
            adp.SelectCommand.Parameters.AddWithValue("?", cmbregno.Text)
            Dim builder As OleDbCommandBuilder = New OleDbCommandBuilder(adp)
            adp.Fill(dataset, "sampleentry")

            ' Column ordinals follow the sampleentry table layout; columns 10, 18 and 20 to 26 are
            ' not read. A DBNull in any column read here cannot convert to String, which stops the
            ' load at that field and lands in the catch.
            datetimepicker1estbooking.Text = dataset.Tables(0).Rows(0).Item(1)
            txtpatientname.Text = dataset.Tables(0).Rows(0).Item(2)
            txtage.Text = dataset.Tables(0).Rows(0).Item(3)
            cmbyear.Text = dataset.Tables(0).Rows(0).Item(4)
            cmbgender.Text = dataset.Tables(0).Rows(0).Item(5)
            txtmobileno.Text = dataset.Tables(0).Rows(0).Item(6)
            cmbtitle.Text = dataset.Tables(0).Rows(0).Item(7)
            txtaddress1.Text = dataset.Tables(0).Rows(0).Item(8)
            cmbrefby.Text = dataset.Tables(0).Rows(0).Item(9)
            txtamount.Text = dataset.Tables(0).Rows(0).Item(11)
            txtdisper.Text = dataset.Tables(0).Rows(0).Item(12)
            txtdisamt.Text = dataset.Tables(0).Rows(0).Item(13)
            txtnetamt.Text = dataset.Tables(0).Rows(0).Item(14)
            txtpaidamt.Text = dataset.Tables(0).Rows(0).Item(15)
            txtdue.Text = dataset.Tables(0).Rows(0).Item(16)
            DateTimePicker1.Text = dataset.Tables(0).Rows(0).Item(17)
            ' This writes the sample entry's column 19 into a label on the lanviniapathoerp form,
            ' not into this form.
            lanviniapathoerp.lblusernamepatho.Text = dataset.Tables(0).Rows(0).Item(19)

            txtcashpay.Text = dataset.Tables(0).Rows(0).Item(27)
            txtotherpay.Text = dataset.Tables(0).Rows(0).Item(28)
            cmbotherpaytype.Text = dataset.Tables(0).Rows(0).Item(29)
            ' Entry number comes from column 0 and is set last, after all other fields have
            ' loaded.
            cmbsampleentryno.Text = dataset.Tables(0).Rows(0).Item(0)

            cmd = New OleDbCommand("select * from sampledetails where regno=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            reader = cmd.ExecuteReader


            While (reader.Read = True)

                ' Row layout: a "DEL" marker, reader columns 0 to 7, a literal 0 in place of
                ' column 8, then columns 9 and 13.
                DataGridView1username.Rows.Add("DEL", reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), 0, reader(9), reader(13))


                ' Each detail row overwrites the registration number and bill number, so the last
                ' row read decides the final values.
                cmbregno.Text = reader(7)
                txtregmaxbillno.Text = reader(13)
            End While
            reader.Close()
        Catch ex As Exception
            ' Closes a reader left open when the exception struck mid-read, so later ExecuteReader
            ' calls on the shared connection are not blocked; the IsClosed test skips readers
            ' already closed.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
        ' Repeated after the Try so the booking grid ends up hidden on both the success and error
        ' paths.
        DataGridView1testbooking.Hide()



    End Sub


    ''' <summary>
    ''' Saves every row of DataGridView1result as a newtestdonedetail record, updating or inserting
    ''' each one, then rewrites the report header keyed by cmbtestregnumber. There is no
    ''' transaction, so rows saved before an exception stay written.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            For i As Integer = 0 To DataGridView1result.Rows.Count - 1

                ' A row is identified by registration number, test registration number and
                ' parameter name (cell 0).
                cmd = New OleDb.OleDbCommand("select * from newtestdonedetail where regno=? and testdonreg=? and parameter=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader

                ' The reader is closed before the update or insert because both run on the same
                ' connection.
                If reader.HasRows = True Then
                    reader.Close()
                    ' Placeholders are matched in the order the values are added: cells 0, 1, 2,
                    ' 6, 7, 8, 9 and 11, then patient name, and finally the three WHERE keys.
                    ' parameter2print is written as the literal 0.
                    cmd = New OleDb.OleDbCommand("update newtestdonedetail set parameter=?,normalvalue=?,result=?,uppervalue=?,lowervalue=?,unitname=?,ascno=?,parameter2print='" & 0 & "',remarks1=?,patientname=? where regno=? and testdonreg=? and parameter=?", cnt)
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
                    ' The insert names no columns, so the values must match the table's column
                    ' order. It supplies nine parameters, then Val of cell 9 and a literal 0, then
                    ' three more parameters. Val keeps only leading numerals, e.g. "12abc" gives
                    ' 12 and "abc" gives 0.
                    cmd = New OleDb.OleDbCommand("insert into newtestdonedetail values(?,?,?,?,?,?,?,?,?,'" & Val(DataGridView1result.Rows(i).Cells(9).Value) & "','" & 0 & "',?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(1).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(2).Value))
                    cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(4).Value))
                    cmd.Parameters.AddWithValue("?", cmbregno.Text)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(6).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(7).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(8).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(11).Value))
                    cmd.Parameters.AddWithValue("?", txtpatientname.Text)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1result.Rows(i).Cells(18).Value))
                    cmd.ExecuteNonQuery()
                End If
                ' Both branches have already closed the reader; this second Close has no further
                ' effect.
                reader.Close()
            Next

            ' address1 receives txtnameoftest and idno receives the registration number. If no
            ' report row matches, zero rows change and the success message still appears.
            cmd = New OleDbCommand("update newtestdonereport set datereport=?,reporttime='" & 0 & "',doctorname=?,remarks='not defult remarks save',patientname=?,address1=?,age=?,sex=?,idno=? where reportregno=?", cnt)
            cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
            cmd.Parameters.AddWithValue("?", cmbrefby.Text)
            cmd.Parameters.AddWithValue("?", txtpatientname.Text)
            cmd.Parameters.AddWithValue("?", txtnameoftest.Text)
            cmd.Parameters.AddWithValue("?", txtage.Text)
            cmd.Parameters.AddWithValue("?", cmbgender.Text)
            cmd.Parameters.AddWithValue("?", cmbregno.Text)
            cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
            cmd.ExecuteNonQuery()
            MsgBox("<-- Success -->")
            ' Button6 appears only after every row and the header have saved without an exception.
            Button6.Show()

        Catch ex As Exception

            MsgBox(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Enter moves focus straight to the patient name box.
    ''' </summary>
    Private Sub txtcollectiondate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtpatientname.Select()


        End If
    End Sub

    Private Sub txtcollectiondate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' When checked, reloads the combo with distinct report registration numbers, highest first.
    ''' When unchecked, only hides the combo; the list keeps its items.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then

            cmbtestregnumber.Items.Clear()
            cmd = New OleDb.OleDbCommand("select distinct reportregno from newtestdonereport order by reportregno desc", cnt)
            reader = cmd.ExecuteReader

            While (reader.Read = True)
                cmbtestregnumber.Items.Add(reader(0))


            End While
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
    ''' F3 opens the group dialog in new-group mode, Down moves into the group list, and Enter adds
    ''' the current group.
    ''' </summary>
    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox5.KeyDown
        If e.KeyCode = Keys.F3 Then

            AddOwnedForm(testgroupname)
            testgroupname.Show()
            testgroupname.Label5.Text = "New Group"
            testgroupname.DataGridView1.Enabled = False
        End If
        If e.KeyCode = Keys.Down Then
            DataGridView1group.Select()

        End If
        If e.KeyCode = Keys.Enter Then
            ' Only "", "0" and a single space are rejected; other blank-looking text, such as two
            ' spaces, passes.
            If cmbsampleentryno.Text = "" Or cmbsampleentryno.Text = "0" Or cmbsampleentryno.Text = " " Then
                MsgBox("<-- Please Check Entry No -->")
                cmbsampleentryno.Select()
            Else

                If DataGridView1group.Rows.Count = 0 Then
                    TextBox5.Select()
                Else

                    ' The "Test Under Of" caption is set only when the current row's first cell is
                    ' selected.
                    If DataGridView1group.CurrentRow.Cells(0).Selected = True Then
                        txtnameoftest.Text = "Test Under Of " & DataGridView1group.CurrentRow.Cells(0).Value
                    End If

                    ' The duplicate check only warns; the same group can still be added after the
                    ' message.
                    For ii As Integer = 0 To DataGridView1username.Rows.Count - 1
                        If DataGridView1group.CurrentRow.Cells(0).Value = DataGridView1username.Rows(ii).Cells(2).Value Then
                            MsgBox("< Dublicate Test > " & DataGridView1group.CurrentRow.Cells(0).Value)

                        End If
                    Next

                    ' An empty search box with tests already listed offers to jump to Button5 and
                    ' leaves without adding.
                    If TextBox5.Text = "" And DataGridView1username.Rows.Count > 0 Then
                        If MsgBox("Do You Want Find Report", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            Button5.Select()
                            Exit Sub
                        End If


                    End If


                    DataGridView1username.Show()
                    GroupBox6.Show()
                    If MsgBox("Do You Want To Add Test", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                        cmd = New OleDb.OleDbCommand("select id,groupname,rateper from testgroupname where groupname=?", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1group.CurrentRow.Cells(0).Value))
                        reader = cmd.ExecuteReader
                        While (reader.Read = True)
                            ' The rate appears twice, in columns 3 and 4, followed by entry
                            ' number, booking date, patient name and registration number.
                            DataGridView1username.Rows.Add("Del", reader(0), reader(1), reader(2), reader(2), cmbsampleentryno.Text, datetimepicker1estbooking.Text, txtpatientname.Text, cmbregno.Text)


                        End While
                        reader.Close()


                        ' Reloads the full group list. Clearing TextBox5 below fires TextChanged,
                        ' which queries again with "%%" and matches every non-null name.
                        DataGridView1group.Rows.Clear()
                        cmd = New OleDb.OleDbCommand("select groupname from testgroupname order by groupname asc", cnt)
                        reader = cmd.ExecuteReader

                        While (reader.Read = True)
                            DataGridView1group.Rows.Add(reader(0))

                        End While
                        reader.Close()


                        TextBox5.Text = ""
                    End If
                    ' Runs whether or not a test was added.
                    Call testcalu()
                    TextBox5.Select()

                End If

            End If


        Else
        End If
    End Sub

    ''' <summary>
    ''' Requeries on every keystroke with a substring match, e.g. "ab" lists every group name
    ''' containing "ab", sorted ascending.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged

        DataGridView1group.Rows.Clear()
        cmd = New OleDb.OleDbCommand("select groupname from testgroupname where groupname like ? order by groupname asc", cnt)
        cmd.Parameters.AddWithValue("?", "%" & TextBox5.Text & "%")
        reader = cmd.ExecuteReader

        While (reader.Read = True)

            DataGridView1group.Rows.Add(reader(0))

        End While
        reader.Close()

    End Sub

    Private Sub DataGridView1group_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1group.CellContentClick

    End Sub

    ''' <summary>
    ''' F3 opens the group dialog in new mode; F4 opens it in update mode; Enter adds the current
    ''' group the same way TextBox5 does.
    ''' </summary>
    Private Sub DataGridView1group_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1group.KeyDown
        If e.KeyCode = Keys.F3 Then
            AddOwnedForm(testgroupname)
            testgroupname.Show()
            testgroupname.Label5.Text = "New Group"
            testgroupname.DataGridView1.Enabled = False
        End If
        If e.KeyCode = Keys.F4 AndAlso DataGridView1group.CurrentRow IsNot Nothing Then

            AddOwnedForm(testgroupname)
            testgroupname.Show()
            testgroupname.Label5.Text = "Update Group"
            testgroupname.txtgroupname.Text = DataGridView1group.CurrentRow.Cells(0).Value
            ' If several rows share the group name, the dialog keeps the last row's values.
            cmd = New OleDb.OleDbCommand("select titlename,rateper,printfomatename,id,groupname from testgroupname where groupname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1group.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            While (reader.Read = True)

                testgroupname.txttitle.Text = reader(0)
                testgroupname.txtrate.Text = reader(1)
                testgroupname.txtprintformatr.Text = reader(2)
                testgroupname.txtidno.Text = reader(3)
                testgroupname.txtgroupnameselect.Text = reader(4)
            End While
            reader.Close()

        End If

        ' Unlike the TextBox5 path, this path skips the entry-number check and the find-report
        ' prompt.
        If e.KeyCode = Keys.Enter AndAlso DataGridView1group.CurrentRow IsNot Nothing Then

            If DataGridView1group.CurrentRow.Cells(0).Selected = True Then
                txtnameoftest.Text = "Test Under Of " & DataGridView1group.CurrentRow.Cells(0).Value
            End If

            For ii As Integer = 0 To DataGridView1username.Rows.Count - 1
                If DataGridView1group.CurrentRow.Cells(0).Value = DataGridView1username.Rows(ii).Cells(2).Value Then
                    MsgBox("< Dublicate Test > " & DataGridView1group.CurrentRow.Cells(0).Value)

                End If
            Next
            DataGridView1username.Show()
            If MsgBox("Do You Want To Add Test", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                cmd = New OleDb.OleDbCommand("select id,groupname,rateper from testgroupname where groupname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1group.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                While (reader.Read = True)
                    DataGridView1username.Rows.Add("Del", reader(0), reader(1), reader(2), reader(2), cmbsampleentryno.Text, datetimepicker1estbooking.Text, txtpatientname.Text, cmbregno.Text)


                End While
                reader.Close()
            End If
            Call testcalu()
            TextBox5.Select()
            ' Select runs before the text is cleared. Clearing the text fires TextChanged, which
            ' refills the group list with all names.
            TextBox5.Text = ""


        Else
        End If
    End Sub


    ''' <summary>
    ''' Enter in the title combo or the address box sends Tab, moving focus to the next control in
    ''' tab order.
    ''' </summary>
    Private Sub cmbtitle_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbtitle.KeyDown, txtaddress1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
End Class
