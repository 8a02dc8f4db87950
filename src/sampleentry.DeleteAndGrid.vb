' Records a lab sample booking: patient details, a grid of tests with charge and paid columns, and
' the bill totals below it. Picking a test group while CheckBox3 is ticked fills the grid from the
' testname table, and most grid edit, key and mouse events call testcalu, which rebuilds every
' total from the grid rows. The id lookup handler loads a saved sampleentry header and its
' sampledetails rows and switches the buttons to update/delete mode. The delete button removes
' both tables' rows for that id and writes a userwork audit row. Every query shares the cmd,
' reader and cnt fields, and reader is closed on both the normal and the error path.
Imports System
Imports System.Data.OleDb
Imports System.Data
Partial Public Class sampleentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses testcalu's branch. "N" sums grid charges and column 4 payments against discounts
    ''' typed on the form. "Y" also sums per-row discounts and other payments from columns 11 to 13.
    ''' Any other value leaves the totals untouched.
    ''' </summary>
    Dim billwisecalc As String = "N"

    Friend WithEvents txtidno As System.Windows.Forms.TextBox
    Friend WithEvents DATETIMEPIKER1testbooking As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtage As System.Windows.Forms.TextBox
    Friend WithEvents cmbyear As System.Windows.Forms.ComboBox
    Friend WithEvents txtmob As System.Windows.Forms.TextBox
    Friend WithEvents txtnic As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1username As System.Windows.Forms.DataGridView
    Friend WithEvents cmbperson As System.Windows.Forms.ComboBox
    Friend WithEvents txttotalamt As System.Windows.Forms.TextBox
    Friend WithEvents txtdisper As System.Windows.Forms.TextBox
    Friend WithEvents txtdisamt As System.Windows.Forms.TextBox
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox
    Friend WithEvents txtpaidamt As System.Windows.Forms.TextBox
    Friend WithEvents txtdue As System.Windows.Forms.TextBox
    Friend WithEvents btndel As System.Windows.Forms.Button
    Friend WithEvents btnupdate As System.Windows.Forms.Button
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmbgroup As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbpatient As System.Windows.Forms.TextBox
    Friend WithEvents cmbregno As System.Windows.Forms.TextBox
    Friend WithEvents cmbtestname As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents txtotherpay As System.Windows.Forms.TextBox
    Friend WithEvents txtcashpay As System.Windows.Forms.TextBox
    Friend WithEvents cmbgender As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' The style adds OkOnly (0), Information (64) and YesNo (4) to make 68, so the box shows
    ''' Yes/No buttons with an information icon. Only Yes goes on to delete the header and detail
    ''' rows keyed by txtidno.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndel.Click
        Dim res As Integer = MsgBox("<-- S U C C E S S - DELETE ' SAMPLE ' WITH ' RECEIPT ' --> ", _
        MsgBoxStyle.OkOnly + MsgBoxStyle.Information + MsgBoxStyle.YesNo)
        If res = vbYes Then
            Try
                ' The deletes run as separate commands with no transaction. If the second one
                ' throws, the first stays in effect, and the audit row and the form reset are
                ' skipped.
                cmd = New OleDbCommand("delete from sampleentry where idno=?", cnt)
                cmd.Parameters.AddWithValue("?", txtidno.Text)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("delete from sampledetails where idno=?", cnt)
                cmd.Parameters.AddWithValue("?", txtidno.Text)
                cmd.ExecuteNonQuery()

                ' OleDb binds "?" markers by position and ignores the parameter names. The eight
                ' values must therefore stay in userwork's column order, after the two literal
                ' columns.
                cmd = New OleDbCommand("insert into userwork values('SAMPLE','DELETE',?,?,?,?,?,?,?,? )", cnt)
                cmd.Parameters.AddWithValue("?", txtidno.Text)
                cmd.Parameters.AddWithValue("?", DATETIMEPIKER1testbooking.Text)
                cmd.Parameters.AddWithValue("?", cmbregno.Text)
                cmd.Parameters.AddWithValue("?", cmbpatient.Text)
                cmd.Parameters.AddWithValue("?", Val(txtnetamt.Text))
                cmd.Parameters.AddWithValue("?", homepage.Label2user.Text)
                cmd.Parameters.AddWithValue("?", homepage.lbltime.Text)
                ' The explicit dd/MM/yyyy format keeps the stored text the same whatever the
                ' machine's culture is.
                cmd.Parameters.AddWithValue("?", Now.Date.ToString("dd/MM/yyyy"))
                cmd.ExecuteNonQuery()

                ' Resets the form after a delete. Numeric boxes get 0, which is implicitly
                ' converted to the text "0", and text boxes get a single space. txtidno and
                ' cmbregno keep their values, and focus goes back to the booking date.
                DateTimePicker2.Enabled = False
                CheckBox5.Checked = False
                cmbpatient.Text = " "
                txtage.Text = 0
                cmbyear.Text = " "
                txtmob.Text = 0
                txtnic.Text = 0
                txtaddress.Text = " "
                cmbdoctor.Text = " "
                cmbperson.Text = " "
                txttotalamt.Text = 0
                txtdisper.Text = 0
                txtdisamt.Text = 0
                txtnetamt.Text = 0
                txtpaidamt.Text = 0
                txtdue.Text = 0
                DataGridView1username.Rows.Clear()
                DATETIMEPIKER1testbooking.Select()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus on to the age box, continuing the keyboard-driven entry order.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            txtage.Select()
        Else

        End If


    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Enter on this date picker jumps to the patient name box, so the form can be filled without
    ''' the mouse.
    ''' </summary>
    Private Sub DateTimePicker1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbpatient.Select()
        Else

        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub


    ''' <summary>
    ''' PictureBox1's visibility follows CheckBox2: shown when ticked, hidden otherwise.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            PictureBox1.Show()
        Else
            PictureBox1.Hide()
        End If
    End Sub

    Private Sub DataGridView1username_CellErrorTextChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1username.CellErrorTextChanged

    End Sub
    ''' <summary>
    ''' Recalculates once a cell's edit has been committed, so the new value is counted.
    ''' </summary>
    Private Sub DataGridView1username_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1username.CellValidated

        testcalu()
    End Sub
    ''' <summary>
    ''' Columns 3 (test charge) and 4 (paid charge) must hold numeric text. The check only runs on a
    ''' dirty cell, so untouched seeded values pass. Setting e.Cancel keeps the user in the cell.
    ''' The testcalu call at the end still sees the old committed Value, because the rejected text
    ''' has not been stored.
    ''' </summary>
    Private Sub DataGridView1username_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1username.CellValidating


        If e.ColumnIndex = 3 Then
            If DataGridView1username.IsCurrentCellDirty Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY [ TEST CHARGE ] ALLOW NUMBER ONLY")
                End If
            End If
        End If


        If e.ColumnIndex = 4 Then
            If DataGridView1username.IsCurrentCellDirty Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY [ PAID TEST CHARGE ] ALLOW NUMBER ONLY")
                End If
            End If
        End If
        testcalu()
    End Sub

    ''' <summary>
    ''' Keeps the totals in step with any change to a committed cell value.
    ''' </summary>
    Private Sub DataGridView1username_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1username.CellValueChanged
        testcalu()
    End Sub

    ''' <summary>
    ''' Delete removes the current row after confirmation. It deletes sampledetails rows matching
    ''' the test name in column 2 and the current id, so every stored row with that name under the
    ''' id goes. Afterwards it recalculates and redraws the selection colours.
    ''' </summary>
    Private Sub DataGridView1username_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1username.KeyDown

        ' The IsNewRow guard matters because the grid's blank add row cannot be removed with
        ' Rows.Remove. The Nothing check covers an empty grid.
        If e.KeyCode = Keys.Delete AndAlso DataGridView1username.CurrentRow IsNot Nothing AndAlso Not DataGridView1username.CurrentRow.IsNewRow Then
            If MsgBox("DO YOU WANT TO REMOVE THIS ROW", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = vbYes Then
                cmd = New OleDbCommand("delete from sampledetails where testname=? and idno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1username.CurrentRow.Cells(2).Value)
                cmd.Parameters.AddWithValue("?", txtidno.Text)
                cmd.ExecuteNonQuery()
                DataGridView1username.Rows.Remove(DataGridView1username.CurrentRow)
            End If
        End If
        testcalu()

        ' Rows with any selected cell in columns 0 to 5 turn hot pink with white text, and the
        ' rest turn white with black text. Column 2 always stays wheat on blue, because a cell's
        ' own style overrides the row default. The grid needs at least six columns.
        For i As Integer = 0 To DataGridView1username.Rows.Count - 1

            If (DataGridView1username.Rows(i).Cells(0).Selected Or _
               DataGridView1username.Rows(i).Cells(1).Selected Or _
                DataGridView1username.Rows(i).Cells(2).Selected Or _
                DataGridView1username.Rows(i).Cells(3).Selected Or _
                  DataGridView1username.Rows(i).Cells(4).Selected Or _
             DataGridView1username.Rows(i).Cells(5).Selected) Then
                DataGridView1username.Rows(i).DefaultCellStyle.BackColor = Color.HotPink
                DataGridView1username.Rows(i).DefaultCellStyle.ForeColor = Color.White
                DataGridView1username.Rows(i).Cells(2).Style.BackColor = Color.Wheat
                DataGridView1username.Rows(i).Cells(2).Style.ForeColor = Color.Blue
            Else
                DataGridView1username.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1username.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DataGridView1username.Rows(i).Cells(2).Style.BackColor = Color.Wheat
                DataGridView1username.Rows(i).Cells(2).Style.ForeColor = Color.Blue

            End If

        Next
    End Sub

    ''' <summary>
    ''' KeyPress fires before a typed character is committed, so this recalculation uses the values
    ''' already stored in the cells.
    ''' </summary>
    Private Sub DataGridView1username_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1username.KeyPress
        testcalu()
    End Sub

    ''' <summary>
    ''' The same highlighting runs on KeyUp so that moving the selection with the arrow keys, not
    ''' only Delete, updates the colours.
    ''' </summary>
    Private Sub DataGridView1username_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1username.KeyUp

        For i As Integer = 0 To DataGridView1username.Rows.Count - 1

            If (DataGridView1username.Rows(i).Cells(0).Selected Or _
               DataGridView1username.Rows(i).Cells(1).Selected Or _
                DataGridView1username.Rows(i).Cells(2).Selected Or _
                DataGridView1username.Rows(i).Cells(3).Selected Or _
                  DataGridView1username.Rows(i).Cells(4).Selected Or _
             DataGridView1username.Rows(i).Cells(5).Selected) Then
                DataGridView1username.Rows(i).DefaultCellStyle.BackColor = Color.HotPink
                DataGridView1username.Rows(i).DefaultCellStyle.ForeColor = Color.White
                DataGridView1username.Rows(i).Cells(2).Style.BackColor = Color.Wheat
                DataGridView1username.Rows(i).Cells(2).Style.ForeColor = Color.Blue
            Else
                DataGridView1username.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1username.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DataGridView1username.Rows(i).Cells(2).Style.BackColor = Color.Wheat
                DataGridView1username.Rows(i).Cells(2).Style.ForeColor = Color.Blue
            End If

        Next
        testcalu()
    End Sub

    Private Sub DataGridView1username_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1username.MouseUp
        testcalu()
    End Sub

    ''' <summary>
    ''' Enter in the group box loads the group's tests, covering a group name typed rather than
    ''' picked from the list. It does the same work as SelectedIndexChanged.
    ''' </summary>
    Private Sub cmbgroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgroup.KeyDown

        If e.KeyCode = Keys.Enter Then
            If CheckBox3.Checked Then
                Try
                    DataGridView1username.Rows.Clear()
                    txttotalamt.Text = 0
                    txtnetamt.Text = 0
                    txtpaidamt.Text = 0

                    ' Each test row gets "Edit", code, name, and then the cost twice, into charge
                    ' column 3 and paid column 4, so every test starts fully paid. Id, booking
                    ' date, patient, reg no and 0 follow. Example: tests costing 300 and 200 leave
                    ' total, net and paid at 500 each.
                    cmd = New OleDbCommand("select codeoftest, testname,nettestcost from testname where nameofchech=?", cnt)
                    cmd.Parameters.AddWithValue("?", cmbgroup.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        DataGridView1username.Rows.Add("Edit", reader(0), reader(1), reader(2), reader(2), txtidno.Text, DATETIMEPIKER1testbooking.Text, cmbpatient.Text, cmbregno.Text, 0)
                        ' Val turns the box text into a number and the reader value is added
                        ' late-bound. The next testcalu call replaces these running sums with
                        ' values recomputed from the grid.
                        txttotalamt.Text = Val(txttotalamt.Text) + reader(2)
                        txtnetamt.Text = Val(txtnetamt.Text) + reader(2)
                        txtpaidamt.Text = Val(txtpaidamt.Text) + reader(2)
                        ' Focus goes to the test name box only when at least one test row was
                        ' read.
                        cmbtestname.Select()
                    End While
                    reader.Close()
                Catch ex As Exception
                    ' Closes the shared reader only if it is still open, so the next ExecuteReader
                    ' does not meet an open reader.
                    If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                    MsgBox(ex.Message)
                End Try
            End If

        End If

    End Sub

    ''' <summary>
    ''' Fills the grid on list selection exactly as the Enter handler does. A change to the row
    ''' layout or the totals has to be made in both places.
    ''' </summary>
    Private Sub cmbgroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbgroup.SelectedIndexChanged

        Try
            If CheckBox3.Checked Then
                DataGridView1username.Rows.Clear()

                txttotalamt.Text = 0
                txtnetamt.Text = 0
                txtpaidamt.Text = 0

                cmd = New OleDbCommand("select codeoftest, testname,nettestcost from testname where nameofchech=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbgroup.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1username.Rows.Add("Edit", reader(0), reader(1), reader(2), reader(2), txtidno.Text, DATETIMEPIKER1testbooking.Text, cmbpatient.Text, cmbregno.Text, 0)
                    txttotalamt.Text = Val(txttotalamt.Text) + reader(2)
                    txtnetamt.Text = Val(txtnetamt.Text) + reader(2)
                    txtpaidamt.Text = Val(txtpaidamt.Text) + reader(2)
                    cmbtestname.Select()
                End While
                reader.Close()
            End If
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Clears the bill boxes and sums them again over every grid row, so the result depends only on
    ''' the current rows and never on earlier totals.
    ''' </summary>
    Sub testcalu()
        ' In "N" mode the discount boxes and txtotherpay keep their typed values. Example: rows
        ' (charge 500, paid 300) and (200, 200) with a discount of 50. Row 1 gives total 500, net
        ' 450, paid 0+0+300=300, cash 300, due 150. Row 2 gives total 700, net 650, paid
        ' 0+300+200=500, cash 500, due 150. With no rows, the five boxes stay at 0.
        If billwisecalc = "N" Then

            txttotalamt.Text = 0
            txtnetamt.Text = 0
            txtdue.Text = 0
            txtpaidamt.Text = 0
            txtcashpay.Text = 0

            For i As Integer = 0 To DataGridView1username.Rows.Count - 1

                txttotalamt.Text = Val(txttotalamt.Text) + Val(DataGridView1username.Rows(i).Cells(3).Value)


                txtnetamt.Text = Val(txttotalamt.Text) - Val(Val(txtdiscountdramt.Text) + Val(txtdisamt.Text))
                ' Paid is txtotherpay plus the cash collected before this row plus this row's
                ' column 4. Cash is updated only after that, so after the loop paid equals
                ' txtotherpay plus the whole column 4 sum.
                txtpaidamt.Text = Val(txtotherpay.Text) + Val(txtcashpay.Text) + Val(DataGridView1username.Rows(i).Cells(4).Value)

                txtcashpay.Text = Val(txtcashpay.Text) + Val(DataGridView1username.Rows(i).Cells(4).Value)

                txtdue.Text = Val(txtnetamt.Text) - Val(txtpaidamt.Text)

            Next

        End If

        ' In "Y" mode every amount, including the discounts and txtotherpay, comes from the rows.
        ' Column 12 goes to txtdiscountdramt, column 11 to txtdisamt and column 13 to txtotherpay,
        ' so the grid needs at least 14 columns. Example: charge 500, column 11 = 20, column 12 =
        ' 30, column 13 = 100, column 4 = 300 gives net 450, paid 400, cash 300, other 100 and due
        ' 50.
        If billwisecalc = "Y" Then
            txttotalamt.Text = 0

            txtpaidamt.Text = 0
            txtdisamt.Text = 0
            txtdiscountdramt.Text = 0
            txtnetamt.Text = 0
            txtdue.Text = 0

            txtotherpay.Text = 0
            txtcashpay.Text = 0

            For i As Integer = 0 To DataGridView1username.Rows.Count - 1

                txttotalamt.Text = Val(txttotalamt.Text) + Val(DataGridView1username.Rows(i).Cells(3).Value)

                txtdiscountdramt.Text = Val(txtdiscountdramt.Text) + Val(DataGridView1username.Rows(i).Cells(12).Value)
                txtdisamt.Text = Val(txtdisamt.Text) + Val(DataGridView1username.Rows(i).Cells(11).Value)

                txtnetamt.Text = Val(txttotalamt.Text) - Val(Val(txtdiscountdramt.Text) + Val(txtdisamt.Text))
                txtpaidamt.Text = Val(txtpaidamt.Text) + Val(DataGridView1username.Rows(i).Cells(13).Value) + Val(DataGridView1username.Rows(i).Cells(4).Value)
                txtcashpay.Text = Val(txtcashpay.Text) + Val(DataGridView1username.Rows(i).Cells(4).Value)
                txtotherpay.Text = Val(txtotherpay.Text) + Val(DataGridView1username.Rows(i).Cells(13).Value)

                txtdue.Text = Val(txtnetamt.Text) - Val(txtpaidamt.Text)

            Next

        End If


    End Sub


    ''' <summary>
    ''' On Enter, loads a saved sample by txtidno and switches the form to edit mode. If no header
    ''' row matches, Rows(0) throws, the catch shows the message, and the grid stays cleared.
    ''' </summary>
    Private Sub ComboBox1_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Try

                txtpaidamt.Text = 0
                DataGridView1username.Rows.Clear()


                Dim DS As New DataSet
                Dim Str As String, da As OleDbDataAdapter, db As OleDbCommandBuilder
                Str = "select * from sampleentry where idno=?"
                Dim selcmd As New OleDbCommand(Str, cnt)
                selcmd.Parameters.AddWithValue("?", txtidno.Text)
                da = New OleDbDataAdapter(selcmd)
                db = New OleDbCommandBuilder(da)
                da.Fill(DS, "sampleentry")
                ' Header columns are mapped by ordinal 0 to 17, so sampleentry's column order must
                ' match these assignments. A DBNull in any of them fails the string conversion and
                ' falls into the catch.
                txtidno.Text = DS.Tables(0).Rows(0)(0)
                DATETIMEPIKER1testbooking.Text = DS.Tables(0).Rows(0)(1)
                cmbpatient.Text = DS.Tables(0).Rows(0)(2)
                txtage.Text = DS.Tables(0).Rows(0)(3)
                cmbyear.Text = DS.Tables(0).Rows(0)(4)
                cmbgender.Text = DS.Tables(0).Rows(0)(5)
                txtmob.Text = DS.Tables(0).Rows(0)(6)
                txtnic.Text = DS.Tables(0).Rows(0)(7)
                txtaddress.Text = DS.Tables(0).Rows(0)(8)
                cmbdoctor.Text = DS.Tables(0).Rows(0)(9)
                cmbperson.Text = DS.Tables(0).Rows(0)(10)
                txttotalamt.Text = DS.Tables(0).Rows(0)(11)
                txtdisper.Text = DS.Tables(0).Rows(0)(12)
                txtdisamt.Text = DS.Tables(0).Rows(0)(13)
                txtnetamt.Text = DS.Tables(0).Rows(0)(14)
                txtpaidamt.Text = DS.Tables(0).Rows(0)(15)
                txtdue.Text = DS.Tables(0).Rows(0)(16)
                DateTimePicker1.Text = DS.Tables(0).Rows(0)(17)

                ' A loaded record can only be updated or deleted, so Save is hidden.
                btnsave.Hide()
                btnupdate.Show()
                btndel.Show()

                cmd = New OleDbCommand("select * from sampledetails where idno=?", cnt)
                cmd.Parameters.AddWithValue("?", txtidno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' The grid gets "EDIT", sampledetails' first eight columns in table order, and
                    ' then 0. Grid column 2 receives the table's second column, which the Delete
                    ' key handler uses as the test name.
                    DataGridView1username.Rows.Add("EDIT", reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), 0)
                    ' Each detail row overwrites cmbregno, so the last row read decides the shown
                    ' registration number.
                    cmbregno.Text = reader(7)
                End While
                reader.Close()

            Catch ex As Exception
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
