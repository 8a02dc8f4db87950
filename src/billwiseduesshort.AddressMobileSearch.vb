' A sales-dues lookup form that searches two sale-entry tables by address or mobile number
' substring, restricted to the date range in DateTimePicker1from and DateTimePicker1to. Each
' keystroke in either search box clears and refills DataGridView1 with one row per matching bill.
' It then queries saleadjentry per row to fill an adjustment total and compute an outstanding
' balance. When chkcproductdetails is ticked, the same filter also fills
' DataGridView1productdetails with item lines, tagged by source table. All queries share the cmd
' and reader fields and the cnt connection, so each reader is closed before the next command runs.
Partial Public Class billwiseduesshort
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its text is matched anywhere inside the mobileno column. Escape here sends the user back to
    ''' the date range.
    ''' </summary>
    Friend WithEvents txtmobileno As System.Windows.Forms.TextBox
    Friend WithEvents txtaddressdetails As System.Windows.Forms.TextBox
    Friend WithEvents cmbshowtype As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Reruns the whole search on every keystroke, matching txtaddressdetails.Text anywhere inside
    ''' address1. An empty box becomes the pattern "%%", which lists every bill in the date range
    ''' that has a non-null address1.
    ''' </summary>
    Private Sub txtaddressdetails_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaddressdetails.TextChanged
        Dim i As Integer
        ' The item-line grid is filled only while the checkbox is ticked; otherwise it is hidden
        ' and left unqueried.
        If chkcproductdetails.Checked = True Then
            Me.DataGridView1productdetails.Rows.Clear()
            Me.DataGridView1productdetails.Show()
            ' The dates are written as #MM-dd-yyyy# literals, and BETWEEN includes both ends of
            ' the range. The address filter goes through the positional ? parameter, wrapped in %
            ' wildcards.
            cmd = New OleDb.OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and ss.address1 like ? and s.invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", "%" & txtaddressdetails.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' Each item row holds the date, the entry number, "productname : qty+free", the
                ' rate, the discount, the account and a source tag. "W" marks rows read from
                ' salewhosaledetail.
                DataGridView1productdetails.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "W")
            End While
            ' The reader must be closed here because the next ExecuteReader reuses the shared
            ' reader field and the same connection.
            reader.Close()

            ' Same as the query above but over the estimate tables, with rows tagged "SALE-WEO",
            ' so both sources end up in one grid.
            cmd = New OleDb.OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and ss.address1 like ? and s.invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", "%" & txtaddressdetails.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1productdetails.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "SALE-WEO")
            End While
            reader.Close()

        Else
            Me.DataGridView1productdetails.Hide()
        End If

        ' The bill grid is always rebuilt, whether or not item lines are shown.
        Me.DataGridView1.Rows.Clear()


        cmd = New OleDb.OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype,address1,address2,mobileno from saleentrywho where address1 like ? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
        cmd.Parameters.AddWithValue("?", "%" & txtaddressdetails.Text & "%")
        reader = cmd.ExecuteReader
        While reader.Read = True
            ' Cell layout: 0 date, 1 invoice number, 2 balance (placeholder 0), 3 net amount, 4
            ' received, 5 cash received, 6 other received, 7 adjustment (placeholder 0), 8
            ' "address1,address2", 9 mobile, 11 account, 13 entry type. Cells 10 and 12 stay
            ' empty.
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), 0, reader.Item(9) & "," & reader.Item(10), reader.Item(11), "", reader.Item(7), "", reader.Item(8))
        End While
        reader.Close()

        cmd = New OleDb.OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype,address1,address2,mobileno from saleentrywhoest where address1 like ?  and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
        cmd.Parameters.AddWithValue("?", "%" & txtaddressdetails.Text & "%")
        reader = cmd.ExecuteReader
        While reader.Read = True
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), 0, reader.Item(9) & "," & reader.Item(10), reader.Item(11), "", reader.Item(7), "", reader.Item(8))
        End While
        reader.Close()
        ' Rows from both tables are handled alike. Each row costs one extra query, matched on
        ' entry type (cell 13) and bill number (cell 1).
        For i = 0 To Me.DataGridView1.Rows.Count - 1
            cmd = New OleDb.OleDbCommand("select sum(adjamt) from saleadjentry where entrytype=? and billno=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1.Rows.Item(i).Cells(13).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows.Item(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' SUM over no matching adjustment rows returns NULL, so the adjustment falls back
                ' to 0.
                If IsDBNull(reader.Item(0)) = True Then
                    DataGridView1.Rows.Item(i).Cells(7).Value = 0
                Else
                    DataGridView1.Rows.Item(i).Cells(7).Value = reader.Item(0)
                End If
            End While
            reader.Close()
            ' The balance is net minus cash, other and adjustment; cell 4 (received) is not used.
            ' For example, net 1000, cash 300, other 100 and adjustment 50 give 1000 - 450 = 550.
            ' Val turns blank or non-numeric cells into 0.
            DataGridView1.Rows.Item(i).Cells(2).Value = Val(Me.DataGridView1.Rows.Item(i).Cells(3).Value) - Val(Val(Me.DataGridView1.Rows.Item(i).Cells(5).Value) + Val(Me.DataGridView1.Rows.Item(i).Cells(6).Value) + Val(Me.DataGridView1.Rows.Item(i).Cells(7).Value))
        Next
    End Sub

    Private Sub DataGridView4mobbilldues_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress

    End Sub

    Private Sub txtmobileno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmobileno.KeyDown
        ' Escape shows GroupBox1 and moves focus to the from-date picker so the range can be
        ' changed. Any other key does nothing.
        If e.KeyCode = Keys.Escape Then
            Me.GroupBox1.Show()
            Me.DateTimePicker1from.Select()
        Else

        End If
    End Sub

    ''' <summary>
    ''' The same steps as the address search, but the pattern is matched against mobileno in both
    ''' the header and the item-line queries.
    ''' </summary>
    Private Sub txtmobileno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobileno.TextChanged
        Dim i As Integer
        If chkcproductdetails.Checked = True Then
            Me.DataGridView1productdetails.Rows.Clear()
            Me.DataGridView1productdetails.Show()
            ' The item lines are joined to their header rows through entryno, because the mobile
            ' number is stored only on saleentrywho.
            cmd = New OleDb.OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and ss.mobileno like ? and s.invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", "%" & txtmobileno.Text & "%")

            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1productdetails.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "W")
            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and ss.mobileno like ? and s.invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", "%" & txtmobileno.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1productdetails.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "SALE-WEO")
            End While
            reader.Close()
        Else
            Me.DataGridView1productdetails.Hide()
        End If

        Me.DataGridView1.Rows.Clear()


        cmd = New OleDb.OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype,address1,address2,mobileno from saleentrywho where mobileno like ? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
        cmd.Parameters.AddWithValue("?", "%" & txtmobileno.Text & "%")
        reader = cmd.ExecuteReader
        While reader.Read = True
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), 0, reader.Item(9) & "," & reader.Item(10), reader.Item(11), "", reader.Item(7), "", reader.Item(8))
        End While
        reader.Close()

        cmd = New OleDb.OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype,address1,address2,mobileno from saleentrywhoest where mobileno like ?  and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
        cmd.Parameters.AddWithValue("?", "%" & txtmobileno.Text & "%")
        reader = cmd.ExecuteReader
        While reader.Read = True
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), 0, reader.Item(9) & "," & reader.Item(10), reader.Item(11), "", reader.Item(7), "", reader.Item(8))
        End While
        reader.Close()
        ' The bills from both tables are already in the grid, so the adjustment and balance are
        ' computed for each one here.
        For i = 0 To Me.DataGridView1.Rows.Count - 1
            cmd = New OleDb.OleDbCommand("select sum(adjamt) from saleadjentry where entrytype=? and billno=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1.Rows.Item(i).Cells(13).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows.Item(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader.Item(0)) = True Then
                    DataGridView1.Rows.Item(i).Cells(7).Value = 0
                Else
                    DataGridView1.Rows.Item(i).Cells(7).Value = reader.Item(0)
                End If
            End While
            reader.Close()
            ' Balance = Val(net) - (Val(cash) + Val(other) + Val(adjustment)), the same formula as
            ' in the address search.
            DataGridView1.Rows.Item(i).Cells(2).Value = Val(Me.DataGridView1.Rows.Item(i).Cells(3).Value) - Val(Val(Me.DataGridView1.Rows.Item(i).Cells(5).Value) + Val(Me.DataGridView1.Rows.Item(i).Cells(6).Value) + Val(Me.DataGridView1.Rows.Item(i).Cells(7).Value))
        Next

    End Sub

    Private Sub btnvoucher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub cmbshowtype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbshowtype.SelectedIndexChanged
        ' Choosing "ALL" copies the start and end dates from the pickers on accountwork into this
        ' form's range. The grids are not refreshed until a search box changes.
        If cmbshowtype.Text = "ALL" Then
            DateTimePicker1from.Text = accountwork.DateTimePicker4startfinan.Text
            DateTimePicker1to.Text = accountwork.DateTimePicker1endfinan.Text
        End If
    End Sub
    Private Sub txtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        ' F5 reloads the txtname drop-down with every distinct account name.
        If e.KeyCode = Keys.F5 Then
            Try
                ' The list is cleared first so that repeated F5 presses do not duplicate entries.
                Me.txtname.Items.Clear()

                cmd = New OleDb.OleDbCommand("select distinct accname from accountnameentry ", cnt)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    Me.txtname.Items.Add(reader.Item(0))
                End While
                reader.Close()

            Catch ex As Exception
                ' Any query failure is reported in a message box instead of propagating out of the
                ' key handler.
                MsgBox(ex.Message)
            End Try
        Else

        End If
    End Sub
End Class
