' Records employee loans on a Windows form over the OLE DB connection cnt, with the shared fields
' cmd and reader reused by every handler; each read loop closes the reader before the next query.
' Button1 turns loan amount, interest percent and month count into a total and a rounded monthly
' installment. Button4 then adds month, year and amount rows to the grid, and txttotal keeps their
' running sum. Saving writes one loanmaster row, plus one loanmasterdetail row per grid row, all
' keyed by the entry number in cmbentryno. Picking an existing entry number reloads both tables
' and switches the form from saving to editing or deleting.
Imports System.Math
Imports System.Data.OleDb
Public Class loanmaster
    ''' <summary>
    ''' Computes simple interest: a loan of 10000 at 12 gives a profit of 1200 and a total of 11200.
    ''' Val reads the leading number in each box and yields 0 for empty text, so an empty interest
    ''' box leaves the total equal to the loan.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        Dim profitamt As Decimal = Val(txtloanamt.Text) * Val(txtintrest.Text) / 100
        Dim profitamt1 As Decimal = Val(txtloanamt.Text) + Val(profitamt)
        ' The total is shown before the month check, so it is filled in even when the calculation
        ' stops for zero months. The division below reads it back from this box rather than from
        ' profitamt1.
        Me.txttotalpaidamt.Text = Val(profitamt1)
        ' Val gives Double, so zero months would make this division non-finite, and converting that to
        ' Decimal would throw; the month count is checked first.
        If Val(txtnoofmonth.Text) = 0 Then
            MsgBox(" PLEASE CHECK NO OF MONTH ")
            txtnoofmonth.Select()
            Exit Sub
        End If
        ' 11200 over 12 months gives 933.333..., which is rounded to 933.33 below. Math.Round on a
        ' Double rounds exact midpoints to the even digit.
        Dim permonthpay As Decimal = Val(txttotalpaidamt.Text) / Val(txtnoofmonth.Text)
        txtpermonthpay.Text = Math.Round(Val(permonthpay), 2)
        ' The installment is copied into txttotamount, the per-row amount that Button4 adds to the
        ' grid and tests against the total.
        txttotamount.Text = txtpermonthpay.Text
        cmbmonth.Select()

    End Sub


    ''' <summary>
    ''' Starts in new-entry mode with edit and delete hidden; only choosing an entry number in
    ''' cmbentryno shows them. The three queries run in turn on the shared reader.
    ''' </summary>
    Private Sub loanmaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnEdit.Hide()
        btnDelete.Hide()
        '============================EMPLOYEE NAME CODE==================================


        Try
            cmd = New OleDbCommand("select * from employname", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Column 4 of employname supplies the names. The selection handler later matches
                ' the chosen text against fullname, so both columns have to hold the same values
                ' for the lookup to find the employee.
                cmbname.Items.Add(reader(4))
            Loop
            reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            cmd = New OleDbCommand("select * from loanmaster", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Column 0 is the entry number. Save writes it as the first loanmaster value, and
                ' the selection handler looks it up by idno.
                cmbentryno.Items.Add(reader(0))
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        Try
            ' The next free entry number is one past the highest idno. On an empty table max
            ' returns null, so numbering starts at 1.
            cmd = New OleDbCommand("select max(idno)+1 from loanmaster", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read

                If IsDBNull(reader(0)) Then
                    cmbentryno.Text = 1
                Else
                    cmbentryno.Text = reader(0)
                End If

            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub




    Private Sub cmbname_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbname.KeyDown
        ' Enter acts like Tab and moves focus to the next control. The other KeyDown handlers
        ' below do the same for their own fields.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If

    End Sub


    Private Sub cmbname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbname.SelectedIndexChanged
        Try


            ' Fills employee id, father name and card number from columns 0, 5 and 7. If several
            ' rows share the name, the last one read wins; with no match the boxes keep their old
            ' values.
            cmd = New OleDbCommand("select * from employname where fullname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                txtempidno.Text = reader(0)

                txtfathername.Text = reader(5)

                txtcardno.Text = reader(7)

            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            ' Closes the shared reader if the failure left it open, so later handlers do not start
            ' a command while it is still reading.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Each save empties reporta first, then writes the master row and its detail rows.
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then


            Try

                cmd = New OleDbCommand("delete from reporta", cnt)
                cmd.ExecuteNonQuery()

                ' OLE DB binds ? markers by position, so the thirteen values below must follow the
                ' loanmaster column order. The selection handler reads them back in that same
                ' order as items 1 to 12, and dates go in as dd-MMM-yyyy text.
                cmd = New OleDbCommand("insert into loanmaster values(?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", Val(cmbentryno.Text))
                cmd.Parameters.AddWithValue("?", DateTimePicker2date.Value.ToString("dd-MMM-yyyy"))
                cmd.Parameters.AddWithValue("?", cmbname.Text)
                cmd.Parameters.AddWithValue("?", txtcardno.Text)
                cmd.Parameters.AddWithValue("?", txtfathername.Text)
                cmd.Parameters.AddWithValue("?", txtloanno.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker1leaveapply.Value.ToString("dd-MMM-yyyy"))
                cmd.Parameters.AddWithValue("?", Val(txtloanamt.Text))
                cmd.Parameters.AddWithValue("?", Val(txtnoofmonth.Text))
                cmd.Parameters.AddWithValue("?", Val(txtintrest.Text))
                cmd.Parameters.AddWithValue("?", DateTimePicker1startmonth.Value.ToString("dd-MMM-yyyy"))
                cmd.Parameters.AddWithValue("?", Val(txttotalpaidamt.Text))
                cmd.Parameters.AddWithValue("?", Val(txtpermonthpay.Text))
                cmd.ExecuteNonQuery()

                Try


                    ' Each grid row becomes one detail row made of month (cell 1), year (cell 2)
                    ' and amount (cell 3), tied to the master by the entry number; cell 4 is not
                    ' stored.
                    For i As Integer = 0 To DataGridView1.Rows.Count - 1
                        cmd = New OleDbCommand("insert into loanmasterdetail values(?,?,?,?)", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells(1).Value))
                        cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(i).Cells(2).Value))
                        cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(i).Cells(3).Value))
                        cmd.Parameters.AddWithValue("?", Val(cmbentryno.Text))
                        cmd.ExecuteNonQuery()
                    Next
                    ' The grid is cleared only after every detail insert has run. A failure in
                    ' this loop is reported, but the master row stays written and the form is
                    ' still reset below.
                    DataGridView1.Rows.Clear()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                txtcardno.Text = 0
                txtfathername.Text = 0

                txtempidno.Text = 0
                txtloanamt.Text = 0
                txtnoofmonth.Text = 0
                txtpermonthpay.Text = 0
                txttotalpaidamt.Text = 0
                txtintrest.Text = 0

                ' Advances the entry number for the next loan. CDbl throws on non-numeric text,
                ' and the outer handler reports that.
                cmbentryno.Text = CDbl(cmbentryno.Text) + 1
                cmbname.Select()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Switches to edit mode: save is hidden so an existing entry number is not inserted twice, and
    ''' edit and delete act on the loaded entry.
    ''' </summary>
    Private Sub cmbentryno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbentryno.SelectedIndexChanged
        btnEdit.Show()
        btnDelete.Show()
        btnSave.Hide()

        Try

            Dim ds As DataSet = New System.Data.DataSet
            Dim sql As String = "select * from loanmaster where idno=?"
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, cnt)
            da.SelectCommand.Parameters.AddWithValue("?", Val(cmbentryno.Text))
            Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(da)
            ' If no loanmaster row has this idno, Rows(0) throws and the fields keep their earlier
            ' values. Item indexes 1 to 12 mirror the parameter order used by save.
            da.Fill(ds, "loanmaster")

            DateTimePicker2date.Text = ds.Tables(0).Rows(0).Item(1)
            cmbname.Text = ds.Tables(0).Rows(0).Item(2)
            txtcardno.Text = ds.Tables(0).Rows(0).Item(3)
            txtfathername.Text = ds.Tables(0).Rows(0).Item(4)

            txtloanno.Text = ds.Tables(0).Rows(0).Item(5)
            DateTimePicker1leaveapply.Text = ds.Tables(0).Rows(0).Item(6)
            txtloanamt.Text = ds.Tables(0).Rows(0).Item(7)
            txtnoofmonth.Text = ds.Tables(0).Rows(0).Item(8)

            txtintrest.Text = ds.Tables(0).Rows(0).Item(9)
            DateTimePicker1startmonth.Text = ds.Tables(0).Rows(0).Item(10)
            txttotalpaidamt.Text = ds.Tables(0).Rows(0).Item(11)
            txtpermonthpay.Text = ds.Tables(0).Rows(0).Item(12)


            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        Try

            ' The grid and txttotal are rebuilt from the detail rows, where column 2 is the
            ' amount; three rows of 933.33 give a total of 2799.99.
            DataGridView1.Rows.Clear()
            txttotal.Text = 0
            cmd = New OleDbCommand("select * from loanmasterdetail where empidno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(cmbentryno.Text))
            reader = cmd.ExecuteReader

            Do While reader.Read
                ' Rows keep the layout Button4 uses, with the Edit marker in cell 0, but cell 4
                ' here holds the detail row's entry number.
                DataGridView1.Rows.Add("Edit", reader(0), reader(1), reader(2), reader(3))
                txttotal.Text = Val(txttotal.Text) + Val(reader(2))
            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Replaces the entry by deleting its detail and master rows, then inserting both again from
    ''' the form, so the entry keeps its number. reporta is emptied as in save.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then


            Try
                cmd = New OleDbCommand("delete from reporta", cnt)
                cmd.ExecuteNonQuery()


                cmd = New OleDbCommand("delete from loanmasterdetail where empidno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(cmbentryno.Text))
                cmd.ExecuteNonQuery()

                cmd = New OleDbCommand("delete from loanmaster where idno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(cmbentryno.Text))
                cmd.ExecuteNonQuery()


                cmd = New OleDbCommand("insert into loanmaster values(?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", Val(cmbentryno.Text))
                cmd.Parameters.AddWithValue("?", DateTimePicker2date.Value.ToString("dd-MMM-yyyy"))
                cmd.Parameters.AddWithValue("?", cmbname.Text)
                cmd.Parameters.AddWithValue("?", txtcardno.Text)
                cmd.Parameters.AddWithValue("?", txtfathername.Text)
                cmd.Parameters.AddWithValue("?", txtloanno.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker1leaveapply.Value.ToString("dd-MMM-yyyy"))
                cmd.Parameters.AddWithValue("?", Val(txtloanamt.Text))
                cmd.Parameters.AddWithValue("?", Val(txtnoofmonth.Text))
                cmd.Parameters.AddWithValue("?", Val(txtintrest.Text))
                cmd.Parameters.AddWithValue("?", DateTimePicker1startmonth.Value.ToString("dd-MMM-yyyy"))
                cmd.Parameters.AddWithValue("?", Val(txttotalpaidamt.Text))
                cmd.Parameters.AddWithValue("?", Val(txtpermonthpay.Text))
                cmd.ExecuteNonQuery()


                Try
                    ' Unlike save, the grid and fields stay filled and the entry number is not
                    ' advanced.
                    For i As Integer = 0 To DataGridView1.Rows.Count - 1
                        cmd = New OleDbCommand("insert into loanmasterdetail values(?,?,?,?)", cnt)
                        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells(1).Value))
                        cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(i).Cells(2).Value))
                        cmd.Parameters.AddWithValue("?", Val(DataGridView1.Rows(i).Cells(3).Value))
                        cmd.Parameters.AddWithValue("?", Val(cmbentryno.Text))
                        cmd.ExecuteNonQuery()
                    Next


                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                cmbname.Select()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub


    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then


            Try
                ' The loanmasterdetail rows carrying this entry number are removed first, then
                ' the loanmaster row.
                cmd = New OleDbCommand("delete from loanmasterdetail where empidno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(cmbentryno.Text))
                cmd.ExecuteNonQuery()

                cmd = New OleDbCommand("delete from loanmaster where idno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(cmbentryno.Text))
                cmd.ExecuteNonQuery()
                ' The listed text boxes are reset to 0. The grid, txttotal and cmbentryno keep
                ' their values.
                txtcardno.Text = 0
                txtfathername.Text = 0

                txtempidno.Text = 0
                txtloanamt.Text = 0
                txtnoofmonth.Text = 0
                txtpermonthpay.Text = 0
                txttotalpaidamt.Text = 0
                txtintrest.Text = 0
                cmbname.Select()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Adding is blocked when the new amount would bring the running total nearer to or past
        ' the loan total than half of that amount, so a total that misses it by rounding
        ' (12 × 933.33 = 11199.96 against 11200) also blocks further rows.
        If Val(txttotal.Text) + Val(txttotamount.Text) / 2 >= Val(txttotalpaidamt.Text) Then


            MsgBox(" PLEASE CHECK TOTAL AMOUNT ")
            txttotal.Select()

        Else



            ' Grid cells hold the Edit marker, month, year, amount and employee id, and save reads
            ' cells 1 to 3. With a total of 11200 and rows of 933.33, after 11 rows 10266.63 +
            ' 466.665 = 10733.295 stays below 11200, so the twelfth row is accepted.
            DataGridView1.Rows.Add("Edit", cmbmonth.Text, year.Text, txttotamount.Text, txtempidno.Text)
            cmbmonth.Select()
            txttotal.Text = Val(txttotal.Text) + Val(txttotamount.Text)


        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Only a double-click on the Edit cell takes a row back. Its month, year and amount return to
    ''' the entry controls, its amount leaves the running total, and the row is removed so Button4
    ''' can add it again after changes.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If DataGridView1.CurrentRow.Cells(0).Selected = True Then


            cmbmonth.Text = DataGridView1.CurrentRow.Cells(1).Value
            year.Text = DataGridView1.CurrentRow.Cells(2).Value
            txttotamount.Text = DataGridView1.CurrentRow.Cells(3).Value
            txttotal.Text = Val(txttotal.Text) - Val(DataGridView1.CurrentRow.Cells(3).Value)

            DataGridView1.Rows.Remove(DataGridView1.CurrentRow)

        End If
    End Sub

    Private Sub txtcardno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcardno.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub


    Private Sub txtcardno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcardno.TextChanged

    End Sub


    Private Sub txtfathername_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtfathername.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If

    End Sub


    Private Sub txtfathername_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfathername.TextChanged

    End Sub


    Private Sub txtloanno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtloanno.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub


    Private Sub txtloanno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtloanno.TextChanged

    End Sub


    Private Sub DateTimePicker1leaveapply_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1leaveapply.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub


    Private Sub DateTimePicker1leaveapply_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1leaveapply.ValueChanged

    End Sub


    Private Sub txtloanamt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtloanamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub


    Private Sub txtloanamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtloanamt.TextChanged

    End Sub


    Private Sub txtnoofmonth_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtnoofmonth.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub


    Private Sub txtnoofmonth_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtnoofmonth.TextChanged

    End Sub


    Private Sub txtintrest_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtintrest.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub


    Private Sub txtintrest_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtintrest.TextChanged

    End Sub


    Private Sub DateTimePicker1startmonth_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1startmonth.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub


    Private Sub DateTimePicker1startmonth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1startmonth.ValueChanged

    End Sub


    Private Sub txttotalpaidamt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttotalpaidamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub


    Private Sub txttotalpaidamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttotalpaidamt.TextChanged

    End Sub


    Private Sub txtpermonthpay_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpermonthpay.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub


    Private Sub txtpermonthpay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpermonthpay.TextChanged

    End Sub


    ''' <summary>
    ''' Enter on the calculate button is also passed on as Tab, like the entry fields above.
    ''' </summary>
    Private Sub Button1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub
End Class
