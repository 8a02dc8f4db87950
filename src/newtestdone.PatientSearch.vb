Imports System.Data.OleDb
Partial Public Class newtestdone
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label6 As System.Windows.Forms.Label

    ''' <summary>
    ''' Repaints every row on each key release in the grid, so the highlight follows the keyboard
    ''' selection. A row counts as selected when any of its first six cells is selected, so the grid
    ''' must have at least six columns.
    ''' </summary>
    Private Sub MaskedTextimetime_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MaskedTextimetime.KeyUp
        For i As Integer = 0 To MaskedTextimetime.Rows.Count - 1
            If MaskedTextimetime.Rows(i).Cells(0).Selected = True Or MaskedTextimetime.Rows(i).Cells(1).Selected = True Or MaskedTextimetime.Rows(i).Cells(2).Selected = True Or MaskedTextimetime.Rows(i).Cells(3).Selected = True Or MaskedTextimetime.Rows(i).Cells(4).Selected = True Or MaskedTextimetime.Rows(i).Cells(5).Selected = True Then

                MaskedTextimetime.Rows(i).DefaultCellStyle.BackColor = Color.HotPink
                MaskedTextimetime.Rows(i).DefaultCellStyle.ForeColor = Color.White
                ' Column 2 gets wheat and blue in both branches, so that column keeps the same
                ' look whether or not its row is selected.
                MaskedTextimetime.Rows(i).Cells(2).Style.BackColor = Color.Wheat
                MaskedTextimetime.Rows(i).Cells(2).Style.ForeColor = Color.Blue
            Else
                ' Rows with no selected cell go back to black on white, which clears a highlight
                ' left from an earlier key press.
                MaskedTextimetime.Rows(i).DefaultCellStyle.BackColor = Color.White
                MaskedTextimetime.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                MaskedTextimetime.Rows(i).Cells(2).Style.BackColor = Color.Wheat
                MaskedTextimetime.Rows(i).Cells(2).Style.ForeColor = Color.Blue
            End If
        Next
    End Sub

    Private Sub MaskedTextimetime_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MaskedTextimetime.MouseDoubleClick
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Despite its name this runs for the mobile number box; Enter moves focus on to the age box.
    ''' </summary>
    Private Sub txtpid_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmobileno.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtage.Select()

        End If

    End Sub

    Private Sub txtpid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobileno.TextChanged

    End Sub

    ''' <summary>
    ''' An empty name stops booking with a prompt; the name box is the one the registration lookups
    ''' below fill.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If txtname.Text = "" Then
            MsgBox("<---- Please Select ' Patient Registration No ' ------>")
        Else

            ' The registration number and name are copied into the booking form before it is
            ' shown, and adding it as an owned form keeps it above this one.
            conformbooking.patientidno.Text = cmbregno.Text
            conformbooking.TextBox1.Text = txtname.Text
            Me.AddOwnedForm(conformbooking)

            conformbooking.Show()

        End If
    End Sub

    ''' <summary>
    ''' Enter on an empty name opens the advanced search instead of moving on; Escape closes the
    ''' form only after a Yes answer.
    ''' </summary>
    Private Sub txtname_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtname.Text = "" Then
                ' The search form gets "newtestdone" in its Label6, and this form is disabled
                ' while that search is open.
                advancesearchreg.Label6.Text = "newtestdone"
                Me.Enabled = False
                Me.AddOwnedForm(advancesearchreg)
                advancesearchreg.Show()
            Else
                txtmobileno.Select()
            End If
        End If
        If e.KeyCode = Keys.Escape Then

            If MsgBox("<<---- DO YOU WANT TO CLOSE ---->>", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = vbYes Then
                Close()
            End If
        End If
    End Sub


    Private Sub txtname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtname.SelectedIndexChanged


    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Enter with no registration number opens the advanced search the same way as the name box;
    ''' otherwise the number is looked up directly.
    ''' </summary>
    Private Sub cmbregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbregno.KeyDown
        If e.KeyCode = Keys.Enter Then

            If cmbregno.Text = "" Then


                advancesearchreg.Label6.Text = "newtestdone"
                Me.Enabled = False
                Me.AddOwnedForm(advancesearchreg)
                advancesearchreg.Show()


            Else
                Try

                    ' The patient fields are locked before the lookup and stay locked whether or
                    ' not a row is found.
                    txtmobileno.Enabled = False
                    txtname.Enabled = False
                    txtage.Enabled = False
                    txtadd1.Enabled = False
                    ComboBox1.Enabled = False
                    cmbrefby.Enabled = False

                    ' The name is cleared first, so if no registration row matches it stays empty,
                    ' and the booking button will then refuse to go on.
                    txtname.Text = ""
                    connection.cmd = New OleDbCommand("select * from registration where regid=?", connection.cnt)
                    ' OLE DB binds "?" markers by position, not by name, so this one parameter
                    ' fills the one marker.
                    connection.cmd.Parameters.AddWithValue("?", cmbregno.Text)
                    connection.reader = connection.cmd.ExecuteReader
                    While connection.reader.Read

                        ' Column positions are fixed: 5 is the name, 16 the age, 8 the address, 17
                        ' the ComboBox1 value and 3 the referred-by value.
                        txtname.Text = connection.reader(5)
                        txtage.Text = connection.reader(16)
                        txtadd1.Text = connection.reader(8)
                        ComboBox1.Text = connection.reader(17)
                        cmbrefby.Text = connection.reader(3)
                        txtage.Select()
                        ' Only the first matching row is used; leaving here still runs the Finally
                        ' block, which closes the open reader.
                        Exit Sub

                    End While
                    connection.reader.Close()
                Catch ex As Exception

                    MsgBox(ex.Message)
                Finally
                    ' Closes the shared reader on every path, including after an exception or the
                    ' early exit above.
                    If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
                End Try

            End If
        End If
    End Sub

    Private Sub cmbregno_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cmbregno.PreviewKeyDown


    End Sub

    ''' <summary>
    ''' Acts only when RadioButton1 is checked, and then loads the selected number through a
    ''' DataAdapter rather than the shared reader.
    ''' </summary>
    Private Sub cmbregno_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbregno.SelectedIndexChanged
        If RadioButton1.Checked = True Then

            txtmobileno.Enabled = False
            txtname.Enabled = False
            txtage.Enabled = False
            txtadd1.Enabled = False
            ComboBox1.Enabled = False

            Try

                ' Fields are blanked before the fill: the name with an empty string, the others
                ' with a single space.
                txtmobileno.Text = " "
                txtname.Text = ""
                txtage.Text = " "
                txtadd1.Text = " "
                ComboBox1.Text = " "
                cmbrefby.Text = " "
                Dim dscustomer As New DataSet
                Dim custsql As String = "select * from registration where regid=?"
                Dim cmcustomer As New OleDbDataAdapter(custsql, cnt)
                cmcustomer.SelectCommand.Parameters.AddWithValue("?", cmbregno.Text)
                Dim combacustomer As New OleDbCommandBuilder(cmcustomer)
                cmcustomer.Fill(dscustomer, "registration")

                ' Rows(0) throws when no registration matches; the Catch then shows the message
                ' and the fields keep the blanks set above. Column 12 is the mobile number, the
                ' other columns match the Enter lookup, and here the address goes to txtaddress1.
                txtmobileno.Text = dscustomer.Tables(0).Rows(0)(12)
                txtname.Text = dscustomer.Tables(0).Rows(0)(5)
                txtage.Text = dscustomer.Tables(0).Rows(0)(16)
                txtaddress1.Text = dscustomer.Tables(0).Rows(0)(8)
                ComboBox1.Text = dscustomer.Tables(0).Rows(0)(17)
                cmbrefby.Text = dscustomer.Tables(0).Rows(0)(3)

                txtage.Select()
            Catch ex As Exception

                MsgBox(ex.Message)
                Exit Sub
            End Try

        End If
    End Sub

    Private Sub cmbregno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbregno.TextChanged
    End Sub
#Region "START PRINTING"
    ''' <summary>
    ''' Writes the current booking into the two print tables, then opens the test list form filled
    ''' from those tables joined with testname.
    ''' </summary>
    Sub printtest()
        Dim i As Integer
        ' Both print tables are emptied first, outside the Try, so after a run they hold only this
        ' booking; an error in these deletes is not caught here.
        cmd = New OleDbCommand("delete from newtestdonereportprint", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("delete from newtestdonereportdetailprint", cnt)
        cmd.ExecuteNonQuery()
        Try
            newtestlistview.DataGridView1.Rows.Clear()
            ' Ten markers receive the ten parameters below in order; every other column gets a
            ' fixed placeholder value.
            cmd = New OleDbCommand("insert into newtestdonereportprint values(?,?,?,?,?,'no any',?,?,'no any','no any','no any','no any',?,?,?,'0','0','0','0','0','test name','0','no any','0','0','0','0','0','no person')", cnt)
            cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
            cmd.Parameters.AddWithValue("?", txtmobileno.Text)
            ' The booking date is stored twice in dd-MM-yyyy form and once more as the picker's
            ' displayed Text.
            cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Value.ToString("dd-MM-yyyy"))
            cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Text)
            cmd.Parameters.AddWithValue("?", cmbrefby.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtaddress1.Text)
            cmd.Parameters.AddWithValue("?", datetimepicker1estbooking.Value.ToString("dd-MM-yyyy"))
            cmd.Parameters.AddWithValue("?", txtage.Text)
            cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            cmd.ExecuteNonQuery()


            ' Adds one detail row per grid row, made of cells 0, 1, 2 and 4 plus the report
            ' number; cells 3 and 5 are not saved. Prefixing "" turns an empty cell (Nothing) into
            ' an empty string.
            For i = 0 To MaskedTextimetime.Rows.Count - 1
                cmd = New OleDbCommand("insert into newtestdonereportdetailprint values(?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", "" & MaskedTextimetime.Rows(i).Cells(0).Value)
                cmd.Parameters.AddWithValue("?", "" & MaskedTextimetime.Rows(i).Cells(1).Value)
                cmd.Parameters.AddWithValue("?", "" & MaskedTextimetime.Rows(i).Cells(2).Value)
                cmd.Parameters.AddWithValue("?", cmbtestregnumber.Text)
                cmd.Parameters.AddWithValue("?", "" & MaskedTextimetime.Rows(i).Cells(4).Value)
                cmd.ExecuteNonQuery()
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        newtestlistview.Button2.Hide()
        newtestlistview.Button1.Show()

        Me.AddOwnedForm(newtestlistview)
        newtestlistview.Show()
        newtestlistview.DataGridView1.Rows.Clear()
        ' The report number goes into the SQL through Val, which reads its leading digits, so "12"
        ' and "12a" both filter on 12 and text with no leading digit gives 0. The join keeps
        ' detail rows whose test id exists in testname and whose report number has a header row.
        cmd = New OleDbCommand("select distinct ne.customerid,t.testdonreg,t.testidno,te.testname,te.nameofchech,te.testgroup from newtestdonereportdetailprint t,testname te,newtestdonereportprint ne where t.testdonreg=" & Val(cmbtestregnumber.Text) & " and te.testid=t.testidno and ne.reportregno=t.testdonreg", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            ' Each result row gets a constant 1 in its seventh column.
            newtestlistview.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), 1)
        End While
        reader.Close()
    End Sub
#End Region


End Class
