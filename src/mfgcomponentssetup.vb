''' <summary>
''' Records the component lines that make up a manufactured finished item, and lets the user browse
''' and delete them. On load, both product combo boxes and the list of finished items already
''' recorded are filled. Pressing Enter moves the cursor from product to quantity, unit, rate and
''' the add button, and the amount is kept as quantity times rate. Adding a line stores it, appends
''' it to DataGridView1, adds to the running total and rebuilds the finished-item list. All handlers
''' share cnt, cmd and reader, so each reader is closed before the next command runs.
''' </summary>
Public Class mfgcomponentssetup

    ''' <summary>
    ''' Both combo boxes get the same product names, so components and finished items are picked
    ''' from one list. The second query runs only after the first reader is closed, because an OleDb
    ''' connection cannot run another command while a reader is open on it.
    ''' </summary>
    Private Sub mfgcomponentssetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmd = New OleDb.OleDbCommand("select productname from productname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbproductname.Items.Add(reader(0))
                cmbfinishgoods.Items.Add(reader(0))

            End While
            reader.Close()
            DataGridView2itemlist.Rows.Clear()
            ' Distinct gives one row per finished item, however many component lines it has.
            cmd = New OleDb.OleDbCommand("select distinct mfgfinishitemname from mfgcomponentsentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView2itemlist.Rows.Add(New Object() {reader(0)})
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
        cmbproductname.Select()
    End Sub

    
    ''' <summary>
    ''' Enter moves focus along product, quantity, unit, rate and then the add button, and other
    ''' keys behave normally.
    ''' </summary>
    Private Sub cmbproductname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbproductname.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtqty.Select()
        Else

        End If
    End Sub

    Private Sub cmbproductname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbproductname.SelectedIndexChanged

    End Sub

    Private Sub txtqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbunitname.Select()
        Else

        End If
    End Sub

    Private Sub txtqty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtqty.TextChanged
        ' Val reads leading digits and gives 0 for empty or non-numeric text, so quantity 3 with
        ' rate 12.5 shows 37.5, and an empty box counts as 0.
        txtamount.Text = Val(txtqty.Text) * Val(txtrate.Text)
    End Sub

    
    Private Sub cmbunitname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbunitname.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtrate.Select()
        Else

        End If
    End Sub

    Private Sub cmbunitname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbunitname.SelectedIndexChanged

    End Sub

    Private Sub txtrate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtrate.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1.Select()
        Else

        End If
    End Sub

    Private Sub txtrate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrate.TextChanged
        txtamount.Text = Val(txtqty.Text) * Val(txtrate.Text)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' OleDb binds the ? placeholders by position, so the order of the seven AddWithValue
            ' calls below must match the table's column order.
            cmd = New OleDb.OleDbCommand("insert into mfgcomponentsentry values(?,?,?,?,?,?,? )", cnt)
            cmd.Parameters.AddWithValue("?", cmbproductname.Text)
            cmd.Parameters.AddWithValue("?", txtgroupname.Text)
            cmd.Parameters.AddWithValue("?", txtqty.Text)
            cmd.Parameters.AddWithValue("?", cmbunitname.Text)
            cmd.Parameters.AddWithValue("?", txtrate.Text)
            cmd.Parameters.AddWithValue("?", txtamount.Text)
            cmd.Parameters.AddWithValue("?", cmbfinishgoods.Text)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            ' On any insert failure the method stops, so the grid, the total and the input fields
            ' stay as they were.
            MsgBox(" Please Check Date Setup >")
            Exit Sub
        End Try
        DataGridView1.Rows.Add(New Object() {cmbproductname.Text, txtgroupname.Text, txtqty.Text, cmbunitname.Text, txtrate.Text, txtamount.Text})
        ' With a total of 100 and an amount of 37.5, the total becomes 137.5.
        txttotalamtf.Text = Val(txttotalamtf.Text) + Val(txtamount.Text)
        cmbproductname.Text = ""
        txtgroupname.Text = ""
        ' Resetting quantity and rate fires their TextChanged handlers, which already recompute
        ' the amount as 0.
        txtqty.Text = "0"
        txtrate.Text = "0"
        txtamount.Text = "0"
        Try
            ' The list is rebuilt so that a finished item used for the first time appears in it.
            DataGridView2itemlist.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select distinct mfgfinishitemname from mfgcomponentsentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView2itemlist.Rows.Add(New Object() {reader(0)})
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
        cmbproductname.Select()
    End Sub

    Private Sub DataGridView2itemlist_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2itemlist.CellContentClick
        Try
            ' The grid and total are cleared first so they hold only the chosen item's components.
            ' With amounts of 40 and 60, the total shows 100.
            DataGridView1.Rows.Clear()
            txttotalamtf.Text = 0
            cmd = New OleDb.OleDbCommand("select productname,mfggroupname,mfgqty,mfgunitname,mfgrate,mfgamount,mfgfinishitemname from mfgcomponentsentry where mfgfinishitemname=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView2itemlist.CurrentRow.Cells(0).Value)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1.Rows.Add(New Object() {reader(0), reader(1), reader(2), reader(3), reader(4), reader(5)})
                txttotalamtf.Text = Val(txttotalamtf.Text) + Val(reader(5))
                ' Every returned row has the same finished item, so the combo box ends up showing
                ' it, and Delete uses that value to find the rows to remove.
                cmbfinishgoods.Text = reader(6)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' The click lookup is repeated on KeyUp, so moving through the list with the arrow keys loads
    ''' the newly current item.
    ''' </summary>
    Private Sub DataGridView2itemlist_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2itemlist.KeyUp
        Try
            DataGridView1.Rows.Clear()
            txttotalamtf.Text = 0
            cmd = New OleDb.OleDbCommand("select productname,mfggroupname,mfgqty,mfgunitname,mfgrate,mfgamount,mfgfinishitemname from mfgcomponentsentry where mfgfinishitemname=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView2itemlist.CurrentRow.Cells(0).Value)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1.Rows.Add(New Object() {reader(0), reader(1), reader(2), reader(3), reader(4), reader(5)})
                txttotalamtf.Text = Val(txttotalamtf.Text) + Val(reader(5))
                cmbfinishgoods.Text = reader(6)

            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        Try
        ' Delete acts only when the first cell, the product name, is the selected cell.
        If DataGridView1.CurrentRow.Cells(0).Selected = True Then

            If e.KeyCode = Keys.Delete Then

                If MsgBox("DO YOU WANT TO ITEM DELETE : '" & DataGridView1.CurrentRow.Cells(0).Value & "' ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' Rows are matched on the product name together with the finished item shown
                    ' in cmbfinishgoods, so every stored line with that pair is deleted.
                    cmd = New OleDb.OleDbCommand("delete from mfgcomponentsentry where productname=? and mfgfinishitemname=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value)
                    cmd.Parameters.AddWithValue("?", cmbfinishgoods.Text)
                    cmd.ExecuteNonQuery()
                    ' The total drops by the amount in column 5 before the row is removed, because
                    ' CurrentRow changes after Remove.
                    txttotalamtf.Text = Val(txttotalamtf.Text) - Val(DataGridView1.CurrentRow.Cells(5).Value)
                    DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
                End If
            End If
        End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
End Class
