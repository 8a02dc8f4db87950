' Handles keys on the wholesale sale grid and builds a party's dues lists. Escape returns focus to
' product entry. Delete, after a lock check when editing a saved bill, copies the line back into
' the entry boxes, returns its quantity to stock and deletes its saved detail row. R adds a
' sale-return marker row and S sets the series. duespartywise fills an item-history grid and a
' bill-dues grid from the wholesale and estimate tables. Both share the cmd, reader and cnt
' fields, so each reader is closed before the next command runs on the connection.
Imports System.Data.OleDb
Imports System.Data
Partial Public Class salewhosaleposjms
    Inherits System.Windows.Forms.Form


    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1sale.KeyDown

        ' Escape is checked before the row-count guard, so it also works when the grid is empty.
        If e.KeyCode = Keys.Escape Then
            txtproductname.Select()
            Label112.Hide()
            Exit Sub
        End If

        If DataGridView1sale.Rows.Count > 0 Then
            ' Delete only acts when the product-name cell (column 0) of the current row is
            ' selected; R and S below work from any cell.
            If DataGridView1sale.CurrentRow.Cells(0).Selected = True Then
                If e.KeyCode = Keys.Delete Then

                    ' The delete lock is checked only when an existing bill is being edited, which
                    ' the label marks as "UPDATE"; new bills skip it.
                    If lblupdate.Text = "UPDATE" Then
                        cmd = New OleDbCommand("select saledelmed from userlock where username=?", cnt)
                        cmd.Parameters.AddWithValue("@username", accountwork.txtusername.Text)
                        reader = cmd.ExecuteReader
                        While reader.Read
          
                            ' A zero in saledelmed allows the delete. Any other value closes the
                            ' reader and aborts. If the user has no userlock row, the loop never
                            ' runs and the delete goes ahead.
                            If reader(0) = 0 Then
                            Else
                                reader.Close()
                                MsgBox("< Sorry Bill Delete Lock,Please Open Admin -->")
                                Exit Sub
                            End If
                        End While
                        reader.Close()
                    End If

           

                    ' On Yes, the line is loaded back into the entry boxes so it can be
                    ' re-entered, which is why the prompt says DELETE / UPDATE.
                    If MsgBox("DO YOU WANT TO THIS ITEM DELETE / UPDATE : " & DataGridView1sale.CurrentRow.Cells(0).Value & " ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                        reader.Close()
                        ' Grid columns used: 0 product, 1 batch, 2 MRP, 3 rate, 4 qty, 5 discount
                        ' %, 6 discount amount, 7 tax %, 8 amount, 13 note text, 14 free qty.
                        txtproductname.Text = DataGridView1sale.CurrentRow.Cells(0).Value
                        txtbatchno.Text = DataGridView1sale.CurrentRow.Cells(1).Value
                        txtmrp.Text = DataGridView1sale.CurrentRow.Cells(2).Value
                        txtsalerate.Text = DataGridView1sale.CurrentRow.Cells(3).Value
                        txtqty.Text = DataGridView1sale.CurrentRow.Cells(4).Value
                        txtdisper.Text = DataGridView1sale.CurrentRow.Cells(5).Value
                        txtdisamt.Text = DataGridView1sale.CurrentRow.Cells(6).Value
                        txttaxper.Text = DataGridView1sale.CurrentRow.Cells(7).Value
                        txtamount.Text = DataGridView1sale.CurrentRow.Cells(8).Value
                        RichTextBox1.Text = DataGridView1sale.CurrentRow.Cells(13).Value
                        txtfreeqty.Text = DataGridView1sale.CurrentRow.Cells(14).Value

                        ' Only the sold quantity in column 4 is added back to totalstock for that
                        ' product and batch; the free quantity in column 14 is not. For example, a
                        ' qty cell of 5 raises totalstock by 5.
                        cmd = New OleDbCommand("update stockentry set totalstock=totalstock +" & Val(DataGridView1sale.CurrentRow.Cells(4).Value) & " where productname=? and batchno=?", cnt)
                        cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.CurrentRow.Cells(0).Value))
                        cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1sale.CurrentRow.Cells(1).Value))
                        cmd.ExecuteNonQuery()

                        reader.Close()
                        ' The delete matches entry number, product and the serial in column 21, so
                        ' other lines of the same product in the bill survive. A line that was
                        ' never saved matches nothing.
                        cmd = New OleDbCommand("delete from salewhosaledetail where entryno=? and productname=? and ascno=?", cnt)
                        cmd.Parameters.AddWithValue("@entryno", Val(txtentryno.Text))
                        cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1sale.CurrentRow.Cells(0).Value))
                        cmd.Parameters.AddWithValue("@ascno", Val(DataGridView1sale.CurrentRow.Cells(21).Value))
                        cmd.ExecuteNonQuery()

                        ' The grid row is removed only after the database changes, then middleedit
                        ' recomputes the bill from the remaining rows.
                        DataGridView1sale.Rows.Remove(DataGridView1sale.CurrentRow)
                        middleedit()
                        txtproductname.Select()
                    End If
                End If
            End If

            ' R needs at least one existing row because it sits inside the row-count guard. It
            ' appends a "SALE RETURN" row with "0.01" in column 4, the series text in column 17
            ' and the godown/branch name in column 18.
            If e.KeyCode = Keys.R Then
                txtseries.Show()
                txtseries.Text = "RETURN"

                DataGridView1sale.Rows.Add("SALE RETURN",
                                       "-",
                                       0,
                                       0,
                                       "0.01",
                                       0,
                                       0,
                                       0,
                                       0,
                                       0,
                                       0,
                                       0,
                                       "0.01",
                                       0,
                                       0, 0,
                                       "11/1111",
                                       txtseries.Text,
                                       cmbgodownbranchname.Text,
                                       0, 0)
                txtproductname.Select()

            End If

            ' If the series box is empty, billformatname is reset to "Series" before it is copied
            ' in. Otherwise the current billformatname overwrites whatever the box held.
            If e.KeyCode = Keys.S Then
                txtseries.Show()
                If txtseries.Text = "" Then
                    billformatname = "Series"
                End If
                txtseries.Text = billformatname

                ' Both branches end with focus on product entry; the barcode case also leaves the
                ' handler immediately.
                If chkbarcodebill.Checked = True Then
                    txtproductname.Select()
                    Exit Sub
                Else
                    txtproductname.Select()
                End If

            End If
        End If

    End Sub


    Private Sub txtaddless_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtaddless.KeyPress


    End Sub
    ''' <summary>
    ''' Every edit of the add/less amount reruns middleedit so the bill totals follow the typed
    ''' value.
    ''' </summary>
    Private Sub txtaddless_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtaddless.TextChanged


        middleedit()
    End Sub


    Private Sub txtcashadv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtcashadv_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub txtonlineadv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtonlineadv_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Enter moves to product entry, ticks CheckBox3 and shows DataGridView3; other keys do
    ''' nothing.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            txtproductname.Select()
            CheckBox3.Checked = True
            DataGridView3.Show()
            Exit Sub
        Else
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.Click

    End Sub
    ''' <summary>
    ''' Fills two grids for the party named in txtname: item lines in DataGridView1 and bills with
    ''' outstanding balances in DataGridView4mobbilldues. Both grids are cleared first so repeated
    ''' calls do not stack rows.
    ''' </summary>
    Public Sub duespartywise()
        DataGridView1.Rows.Clear()
        DataGridView1.Show()
        DataGridView4mobbilldues.Show()

        DataGridView4mobbilldues.Rows.Clear()


        ' Wholesale detail lines are joined to their header by entry number and filtered by the
        ' header's party. The third column reads "product : qty+free", e.g. "X : 10+2". The
        ' trailing "W" marks the wholesale source.
        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and ss.accountname=?", cnt)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1.Rows.Add(reader(0),
                                reader(1),
                                reader(6) & " : " & reader(2) & "+" & reader(3),
                                reader(4),
                            reader(5),
                               reader(7), "W")
        End While
        reader.Close()

        ' Same listing from the estimate tables, tagged "E" so the two sources can be told apart
        ' in one grid.
        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and ss.accountname=?", cnt)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1.Rows.Add(reader(0),
                                reader(1),
                                reader(6) & " : " & reader(2) & "+" & reader(3),
                                reader(4),
                            reader(5),
                               reader(7), "E")
        End While
        reader.Close()

        ' One row per bill. Column 2 starts at 0 and column 7 is a 0 placeholder for adjustments;
        ' both are filled in the loop below. Column 10 holds entrytype, which the adjustment
        ' lookup needs.
        cmd = New OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywho where accountname=?", cnt)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            DataGridView4mobbilldues.Rows.Add(reader(0),
                                reader(1),
                               reader(2),
                               reader(3),
                               reader(4),
                               reader(5),
                               reader(6),
                               0, ".", 0, reader(8), reader(7))

        End While
        reader.Close()

        cmd = New OleDbCommand("select invdate,invno,0,netamt,receiveamt,cashreceiveamt,otherreceiveamt,accountname,entrytype from saleentrywhoest where accountname=?", cnt)
        cmd.Parameters.AddWithValue("@accountname", txtname.Text)
        reader = cmd.ExecuteReader
        While reader.Read

            DataGridView4mobbilldues.Rows.Add(reader(0),
                                reader(1),
                               reader(2),
                               reader(3),
                               reader(4),
                               reader(5),
                               reader(6),
                               0, ".", 0, reader(8), reader(7))

        End While
        reader.Close()

        ' For each bill, adjustments are summed by entry type and bill number. SUM returns NULL
        ' when there are none, which is stored as 0.
        For i = 0 To DataGridView4mobbilldues.Rows.Count - 1
            cmd = New OleDbCommand("select sum(adjamt) from saleadjentry where entrytype=? and billno=?", cnt)
            cmd.Parameters.AddWithValue("@entrytype", Convert.ToString(DataGridView4mobbilldues.Rows(i).Cells(10).Value))
            cmd.Parameters.AddWithValue("@billno", Convert.ToString(DataGridView4mobbilldues.Rows(i).Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) = True Then
                    DataGridView4mobbilldues.Rows(i).Cells(7).Value = 0
                Else
                    DataGridView4mobbilldues.Rows(i).Cells(7).Value = reader(0)
                End If

            End While
            reader.Close()
            ' Balance = net − (cash received + other received + adjusted); receiveamt in column 4
            ' is not used. For example, net 1000, cash 300, other 200, adjusted 100 gives 400.
            DataGridView4mobbilldues.Rows(i).Cells(2).Value = Val(DataGridView4mobbilldues.Rows(i).Cells(3).Value) - Val(Val(DataGridView4mobbilldues.Rows(i).Cells(5).Value) + Val(DataGridView4mobbilldues.Rows(i).Cells(6).Value) + Val(DataGridView4mobbilldues.Rows(i).Cells(7).Value))
        Next


    End Sub
End Class
