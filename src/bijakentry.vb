' Lets the user pick an account in group 'COMPANY-SUNDRY CRE', a date range and a van number, then
' loads that account's purchase, sale and return rows into grids and builds one summary row per
' product and sale rate, from which net sale and net payable are worked out. The Enter key moves
' focus in a fixed order: from date, to date, account name, van number, then Button3, which runs
' the queries. The command and reader fields are reused by every handler, so each reader is closed
' before the next command runs. After loading, edits to the summary grid and to the expense boxes
' go through midcal, and calculationfooter wraps midcal to also work out the final payable.
Imports System.Data.OleDb
Partial Public Class bijakentry
    Inherits System.Windows.Forms.Form

    Private Sub txtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        If e.KeyCode = Keys.Enter Then
            If DataGridView2accountname.Rows.Count = 0 Then
                MsgBox("<-- Please Select Account Name -->")
                txtname.Select()
            Else
                ' Assigning Text here fires txtname_TextChanged at once, which shows and refills
                ' the lookup grid. The Hide below must therefore come after this assignment, or
                ' the grid would stay visible.
                txtname.Text = DataGridView2accountname.CurrentRow.Cells(0).Value
                txtaddress.Text = DataGridView2accountname.CurrentRow.Cells(1).Value
                DataGridView2accountname.Hide()
                ' The van list is rebuilt so that it holds only vans this account used between the
                ' two picked dates, replacing the full list loaded at form load.
                cmbvanno.Items.Clear()
                ' Dates are written into the SQL text as #MM-dd-yyyy# literals in month-first
                ' order. The account name is passed through the positional ? marker.
                cmd = New OleDbCommand("select distinct vanno from purchasegreenveg where accountname=? and entrydate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("@accountname", txtname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmbvanno.Items.Add(reader(0))
                End While
                reader.Close()
                cmbvanno.Select()
            End If
        ElseIf e.KeyCode = Keys.Down Then
            ' Down arrow moves focus into the lookup grid so the arrow keys can pick a row, and
            ' Enter there is handled by DataGridView2accountname_KeyDown.
            DataGridView2accountname.Select()
        End If
    End Sub
    Private Sub txtname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtname.TextChanged
        ' Each keystroke shows the lookup and refills it with accounts whose name contains the
        ' typed text anywhere. For example, "RAM" matches "SHRIRAM TRADERS".
        DataGridView2accountname.Show()
        Try
            DataGridView2accountname.Rows.Clear()
            cmd = New OleDbCommand("select accname,add1,hqtname,mob1 from accountnameentry where accname like ? and accgroup='COMPANY-SUNDRY CRE'", cnt)
            cmd.Parameters.AddWithValue("@accname", "%" & txtname.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView2accountname.Rows.Add(reader(0), reader(1), reader(2), reader(3))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The extra grids, the lookup and the expense and advance inputs start hidden or disabled.
    ''' Button3 enables the summary grid once it has been filled.
    ''' </summary>
    Private Sub bijakentry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button5.Hide()
        btndel.Hide()
        DataGridView2.Hide()
        DataGridView3.Hide()
        DataGridView2accountname.Hide()

        txtsulationamt.Enabled = False
        txtlabouramt.Enabled = False
        txtarhatamt.Enabled = False
        txttruckbusamt.Enabled = False
        txtfairamt.Enabled = False
        txtmiscellaneousamt.Enabled = False
        DataGridView1.Enabled = False
        txtadvance.Enabled = False

        Try
            ' Every van number in the purchase table is listed until an account is chosen, which
            ' narrows the list.
            cmd = New OleDbCommand("select distinct vanno from purchasegreenveg", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbvanno.Items.Add(reader(0))
            End While
            reader.Close()
            ' The next entry number is one more than the highest saved number. On an empty table
            ' MAX gives NULL, so numbering starts at 1.
            cmd = New OleDbCommand("select max(entryno)+1 from bijakentryshort", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    txtentryno.Text = 1
                Else
                    txtentryno.Text = reader(0)
                End If
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        DateTimePicker1.Select()
    End Sub
    Private Sub DataGridView2accountname_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2accountname.CellContentClick
    End Sub

    ''' <summary>
    ''' Same selection path as the Enter branch of txtname_KeyDown, except that focus is not moved
    ''' to the van list afterwards.
    ''' </summary>
    Private Sub DataGridView2accountname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2accountname.KeyDown
        If e.KeyCode = Keys.Enter Then
            If DataGridView2accountname.Rows.Count = 0 Then
                MsgBox("<-- Please Select Account Name -->")
                txtname.Select()
            Else
                txtname.Text = DataGridView2accountname.CurrentRow.Cells(0).Value
                txtaddress.Text = DataGridView2accountname.CurrentRow.Cells(1).Value
                DataGridView2accountname.Hide()
                cmbvanno.Items.Clear()
                cmd = New OleDbCommand("select distinct vanno from purchasegreenveg where accountname=? and entrydate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("@accountname", txtname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmbvanno.Items.Add(reader(0))
                End While
                reader.Close()
            End If
        Else
        End If
    End Sub
    ''' <summary>
    ''' Loads earlier entries, purchase lines and sale lines for the chosen account and dates, then
    ''' builds the summary grid. Its columns are: 0 product, 1 returned weight, 2 quantity, 3
    ''' weight, 4 sale rate, 5 amount.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Me.DataGridView1.Rows.Clear()
            Me.DataGridView4previes.Rows.Clear()
            cmd = New OleDbCommand("select vanno,accountname,entrydate,entryno from bijakentryshort where entrydate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView4previes.Rows.Add(reader(0), reader(1), reader(2), reader(3))
            End While
            reader.Close()
            DataGridView2.Rows.Clear()
            ' The literal 0 fills the seventh grid column, which has no source field.
            cmd = New OleDbCommand("select productname,batchno,purrate,qty,weight,amount,0,disper,gstper,itemdisamt,onamt,taxamt,netrate,netamt from purchasegreenveg where entrydate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and accountname=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView2.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13))
            End While
            reader.Close()
            DataGridView3.Rows.Clear()
            ' SELECT * is read by position, so the sale details table must supply at least the 16
            ' columns the grid is filled with.
            cmd = New OleDbCommand("select * from salegreenvegdetails where entrydate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and trademark=?", cnt)
            cmd.Parameters.AddWithValue("@trademark", txtname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView3.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), reader(15))
            End While
            reader.Close()
            ' Each distinct product and sale-rate pair sold for this account and van becomes one
            ' summary row, with zeros for now. OleDb binds ? markers by position, so the parameter
            ' order (account, then van) must match the SQL.
            cmd = New OleDbCommand("select distinct sd.productname,sd.salerate from salegreenvegdetails sd,purchasegreenveg pd where pd.productname=sd.productname and sd.entrydate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and pd.accountname=? and pd.vanno=?", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtname.Text)
            cmd.Parameters.AddWithValue("@vanno", Me.cmbvanno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1.Rows.Add(reader(0), 0, 0, 0, reader(1), 0)
            End While
            reader.Close()
            For i As Integer = 0 To Me.DataGridView1.Rows.Count - 1
                ' The aggregate query returns a single row, so the loop body runs once. Its fields
                ' go to cells 1, 2, 3 and 5: 0, summed quantity, summed weight, and summed amount.
                cmd = New OleDbCommand("select 0,sum(sd.qty),sum(sd.weight),0,sum(sd.totalamtmid) from salegreenvegdetails sd,purchasegreenveg pd where pd.productname=sd.productname and sd.entrydate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and pd.vanno=? and pd.accountname=? and pd.productname=? and sd.salerate=?", cnt)
                ' The parameters are added in placeholder order: van, account, product, rate.
                cmd.Parameters.AddWithValue("@vanno", Me.cmbvanno.Text)
                cmd.Parameters.AddWithValue("@accountname", txtname.Text)
                cmd.Parameters.AddWithValue("@productname", DataGridView1.Rows(i).Cells(0).Value)
                cmd.Parameters.AddWithValue("@salerate", DataGridView1.Rows(i).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1.Rows(i).Cells(1).Value = reader(0)
                    DataGridView1.Rows(i).Cells(2).Value = reader(1)
                    DataGridView1.Rows(i).Cells(3).Value = reader(2)
                    DataGridView1.Rows(i).Cells(5).Value = reader(4)
                End While
                reader.Close()
            Next
            ' Reset before summing so that a second click does not add to the previous total.
            Me.txttotalbkg.Text = 0
            For i As Integer = 0 To Me.DataGridView1.Rows.Count - 1
                ' Returned weight for the same van, account, product and rate overwrites the 0
                ' placed in column 1. A NULL sum, meaning no returns, is stored as 0 so the
                ' running total keeps adding numbers.
                cmd = New OleDbCommand("select sum(sd.weight) from salegreenvegdetailsreturn sd where sd.entrydate between #" & DateTimePicker1.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2.Value.ToString("MM-dd-yyyy") & "# and sd.vanno=? and sd.trademark=? and sd.productname=? and sd.salerate=?", cnt)
                cmd.Parameters.AddWithValue("@vanno", Me.cmbvanno.Text)
                cmd.Parameters.AddWithValue("@trademark", txtname.Text)
                cmd.Parameters.AddWithValue("@productname", DataGridView1.Rows(i).Cells(0).Value)
                cmd.Parameters.AddWithValue("@salerate", DataGridView1.Rows(i).Cells(4).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then
                        DataGridView1.Rows(i).Cells(1).Value = 0
                    Else
                        DataGridView1.Rows(i).Cells(1).Value = reader(0)
                    End If
                End While
                reader.Close()
                ' For example, returns of 2 and 3.5 on two rows give a total of 5.5.
                Me.txttotalbkg.Text = Val(Me.txttotalbkg.Text) + Val(DataGridView1.Rows(i).Cells(1).Value)
            Next
            DataGridView1.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        DataGridView2accountname.Hide()
        DataGridView1.Select()
    End Sub
    Private Sub DateTimePicker1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1.KeyDown
        If e.KeyCode = Keys.Enter Then
            DateTimePicker2.Select()
        Else
        End If

    End Sub
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
    End Sub
    Private Sub DateTimePicker2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker2.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtname.Select()
        Else
        End If
    End Sub
    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
    End Sub
    Private Sub cmbvanno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbvanno.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button3.Select()
        Else
        End If
    End Sub
    Private Sub cmbvanno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbvanno.SelectedIndexChanged
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
    End Sub
    ''' <summary>
    ''' Recomputes every derived figure from the grid and expense boxes. Val turns blank or
    ''' non-numeric text into 0, so empty boxes count as nothing.
    ''' </summary>
    Public Sub midcal()
        txtkachibikri.Text = 0
        txttotalexp.Text = 0
        txtnettexp.Text = 0
        txtnetsale.Text = 0
        For i As Integer = 0 To Me.DataGridView1.Rows.Count - 1
            ' The row amount is weight times rate, which replaces the summed amount loaded by
            ' Button3. For example, 12.5 × 40 = 500.
            DataGridView1.Rows(i).Cells(5).Value = Val(DataGridView1.Rows(i).Cells(3).Value) * Val(DataGridView1.Rows(i).Cells(4).Value)
            Me.txtkachibikri.Text = Val(Me.txtkachibikri.Text) + Val(DataGridView1.Rows(i).Cells(5).Value)
        Next
        ' The two expense totals receive the same sum of the six expense boxes.
        Me.txttotalexp.Text = Val(txtsulationamt.Text) + Val(txtlabouramt.Text) + Val(txtarhatamt.Text) + Val(txttruckbusamt.Text) + Val(txtmiscellaneousamt.Text) + Val(txtfairamt.Text)
        Me.txtnettexp.Text = Val(txtsulationamt.Text) + Val(txtlabouramt.Text) + Val(txtarhatamt.Text) + Val(txttruckbusamt.Text) + Val(txtmiscellaneousamt.Text) + Val(txtfairamt.Text)
        ' For example, a row total of 500 with expenses of 30 gives a net sale of 470.
        txtnetsale.Text = Val(Me.txtkachibikri.Text) - Val(txttotalexp.Text)
    End Sub
    ''' <summary>
    ''' Runs after the edited value is committed, so the totals reflect the new cell value.
    ''' </summary>
    Private Sub DataGridView1_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValidated
        midcal()

    End Sub
    ''' <summary>
    ''' Only cells the user has changed are checked, so untouched cells holding database values pass
    ''' unchecked. Setting Cancel keeps focus in the bad cell.
    ''' </summary>
    Private Sub DataGridView1_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        If e.ColumnIndex = 1 Then
            If DataGridView1.IsCurrentCellDirty Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY Brk ALLOW NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 2 Then
            If DataGridView1.IsCurrentCellDirty Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY QTY ALLOW NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 3 Then
            If DataGridView1.IsCurrentCellDirty Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY WEIGHT ALLOW NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 4 Then
            If DataGridView1.IsCurrentCellDirty Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY RATE ALLOW NUMBER ONLY")
                End If
            End If
        End If
        ' This runs even when the edit was rejected, so the totals are worked out from the
        ' committed values, not the rejected text.
        midcal()
    End Sub
    ''' <summary>
    ''' The Enter key steps through the expense boxes in this order: sulation, labour, arhat,
    ''' truck/bus, fair, miscellaneous.
    ''' </summary>
    Private Sub txtsulationamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsulationamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtlabouramt.Select()
        Else
        End If
    End Sub
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsulationamt.TextChanged
        calculationfooter()
    End Sub
    ''' <summary>
    ''' When CheckBox1 is ticked the expense totals are summed here as well, but midcal recomputes
    ''' them anyway. The result depends only on midcal, followed by subtracting the advance.
    ''' </summary>
    Public Sub calculationfooter()
        If CheckBox1.Checked = True Then
            Me.txttotalexp.Text = Val(txtsulationamt.Text) + Val(txtlabouramt.Text) + Val(txtarhatamt.Text) + Val(txttruckbusamt.Text) + Val(txtmiscellaneousamt.Text) + Val(txtfairamt.Text)
            Me.txtnettexp.Text = Val(txtsulationamt.Text) + Val(txtlabouramt.Text) + Val(txtarhatamt.Text) + Val(txttruckbusamt.Text) + Val(txtmiscellaneousamt.Text) + Val(txtfairamt.Text)

        End If
        midcal()
        ' For example, a net sale of 470 with an advance of 100 gives 370.
        txtbankpwawana.Text = Val(txtnetsale.Text) - Val(txtadvance.Text)
    End Sub
    Private Sub txtlabouramt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtlabouramt.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtarhatamt.Select()
        Else
        End If
    End Sub
    ''' <summary>
    ''' Each expense box that changes refreshes all the totals at once.
    ''' </summary>
    Private Sub txtlabouramt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlabouramt.TextChanged
        calculationfooter()
    End Sub
    Private Sub txtarhatamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtarhatamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            txttruckbusamt.Select()
        Else
        End If
    End Sub
    Private Sub txtarhatamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtarhatamt.TextChanged
        calculationfooter()
    End Sub
    Private Sub txttruckbusamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txttruckbusamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtfairamt.Select()
        Else
        End If
    End Sub
    Private Sub txttruckbusamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttruckbusamt.TextChanged
        calculationfooter()
    End Sub
    Private Sub txtfairamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtfairamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtmiscellaneousamt.Select()
        Else
        End If
    End Sub
    Private Sub txtfairamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfairamt.TextChanged
        calculationfooter()
    End Sub
End Class
