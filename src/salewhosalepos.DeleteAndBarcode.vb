' Deletes a wholesale point-of-sale bill, fills another form's list with today's bills, looks up
' an item by barcode, and lists past sales of an item. Every method shares the form-level cmd and
' reader on the one connection cnt, so each closes the open reader before it runs another command.
' A delete runs in a fixed order: it checks the bill and user, then stockless restores stock, then
' the log row is written, then the bill rows are deleted, then party dues are recomputed. The
' barcode lookup branches on how many stock batches the product has.
Imports System.Data.OleDb

Partial Public Class salewhosalepos
    Inherits System.Windows.Forms.Form

    Private Sub btndel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndel.Click


        ' The checks run in order: bill type, account name, user lock. Any failing check ends the
        ' handler before anything is written.
        cmd = New OleDbCommand("select entrytype from saleentrywho where entryno=" & Val(txtentryno.Text) & "", cnt)

        reader = cmd.ExecuteReader()
        While reader.Read
            ' Any returned row marked "Cancel" stops the delete outright.
            If reader(0) = "Cancel" Then
                MsgBox("Sorry Bill Cancel So No Any Action ")
                reader.Close()
                Exit Sub

            End If
        End While
        reader.Close()
        ' The account name must match a row in accountnameentry. Otherwise focus goes back to
        ' txtname and nothing changes.
        cmd = New OleDbCommand("select * from accountnameentry where accname=?", cnt)
        cmd.Parameters.AddWithValue("?", txtname.Text)
        reader = cmd.ExecuteReader()
        If reader.HasRows Then
            reader.Close()
        Else
            reader.Close()
            MsgBox("<-- Please Select Correct Account Name -->")
            txtname.Select()
            Exit Sub
        End If
        Try
            ' The saledelmed value for the logged-in user decides the outcome: 0 allows the delete
            ' after a confirmation, and any other value shows the lock message. If the user has no
            ' row, the loop body never runs, so nothing is deleted and the form stays open.
            cmd = New OleDbCommand("select saledelmed from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.txtusername.Text)
            reader = cmd.ExecuteReader()
            While reader.Read
                If reader(0) = 0 Then
                    ' Answering No skips every change, but the code below still closes the reader
                    ' and the form.
                    If MsgBox("DO YOU WANT TO BILL DELETE : " & txtentryno.Text & " ", MsgBoxStyle.Information Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        ' stockless runs before the bill rows are deleted, because it reads
                        ' salewhosaledetail to find the quantities to put back. Once those rows
                        ' are gone there is nothing left to restore.
                        Call stockless()

                        Try
                            ' stockless has already closed the userlock reader, so the outer loop
                            ' cannot read on; Exit While below ends it either way.
                            reader.Close()
                            ' The placeholders are filled by position in the order the parameters
                            ' are added: entry number twice, then name, then net amount. The bill
                            ' date and the user name, time and date from accountwork are placed
                            ' into the text directly.
                            cmd = New OleDbCommand("insert into userwork values('POS-SALE','DELETE',?,'" & DateTimePicker3entry.Text & "',?,?,?,'" & accountwork.lblusername.Text & "','" & accountwork.lbltime.Text & "','" & accountwork.DATETIMEPIKER1today.Text & "' )", cnt)
                            cmd.Parameters.AddWithValue("?", txtentryno.Text)
                            cmd.Parameters.AddWithValue("?", txtentryno.Text)
                            cmd.Parameters.AddWithValue("?", txtname.Text)
                            cmd.Parameters.AddWithValue("?", Val(txtnetamt.Text))
                            cmd.ExecuteNonQuery()
                            cmd = New OleDbCommand("delete from saleentrywho where entryno=" & Val(txtentryno.Text) & "", cnt)
                            cmd.ExecuteNonQuery()
                            cmd = New OleDbCommand("delete from salewhosaledetail where entryno=" & Val(txtentryno.Text) & "", cnt)
                            cmd.ExecuteNonQuery()
                            ' The billtype filter limits this delete to SALE-POS rows, so
                            ' productlistforstock rows with the same entryno from other bill types
                            ' stay.
                            cmd = New OleDbCommand("delete from productlistforstock where entryno=? and billtype='SALE-POS'", cnt)
                            cmd.Parameters.AddWithValue("?", txtentryno.Text)
                            cmd.ExecuteNonQuery()
                            ' The party's dues are recomputed from the bills left once this one is gone.
                            Call realtimepartydues()
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    Else

                    End If
                Else
                    MsgBox("< Sorry Bill Delete Lock,Please Open Admin -->")
                    reader.Close()
                    Exit Sub

                End If
                ' This is reached after the first userlock row whether or not the delete ran, so
                ' the form closes and any further rows are ignored.
                reader.Close()
                Me.Close()
                Exit While
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns each detail line's sold and free quantity to the matching product and batch in
    ''' stockentry. The update commands run while the select reader is still open on the same
    ''' connection.
    ''' </summary>
    Sub stockless()
        Try
            ' Closes whatever reader the caller left open so the select below can run.
            reader.Close()

            cmd = New OleDbCommand("select saleqty,salefree,productname,batchno from salewhosaledetail where entryno=" & Val(txtentryno.Text) & "", cnt)
            reader = cmd.ExecuteReader()
            While reader.Read
                ' Because + binds tighter than &, the two values are summed before being joined
                ' into the text. For example, saleqty 5 and salefree 1 give totalstock=totalstock
                ' + 6.
                cmd = New OleDbCommand("update stockentry set totalstock=totalstock + " & Val(reader(0)) + Val(reader(1)) & " where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(reader(2)))
                cmd.Parameters.AddWithValue("?", Convert.ToString(reader(3)))
                cmd.ExecuteNonQuery()
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds salepointofsaleupdate's grid from bills dated on homepage's current date, newest
    ''' entry first. It keeps a running net total; for example, bills of 100 and 250 leave 350. The
    ''' form closes even if the query fails.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            salepointofsaleupdate.txtnetamt.Text = 0
            salepointofsaleupdate.DataGridView1registrationrpt.Rows.Clear()
            ' Both bounds are the same day, formatted month-day-year inside # marks as Access date
            ' literals. The constant 0 fills the grid's last column.
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0 from saleentrywho where invdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
            reader = cmd.ExecuteReader()
            While reader.Read

                ' address1 and address2 are joined into one cell, separated by " , ".
                salepointofsaleupdate.DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8))
                salepointofsaleupdate.txtnetamt.Text = Val(salepointofsaleupdate.txtnetamt.Text) + reader(2)
            End While

            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Me.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Cmbbgroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' On entry txtproductname holds a scanned barcode; on a match it is replaced by the product
    ''' name and its tax percent fills txttaxper.
    ''' </summary>
    Sub barcodebillset()

        reader.Close()
        Dim da3 As OleDb.OleDbDataAdapter
        Dim ds3 As New DataSet
        Dim cb As OleDbCommandBuilder
        Dim str3 As String
        str3 = "select productname,saletax from productname  where barcodeno=?"
        da3 = New OleDbDataAdapter(str3, cnt)
        da3.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text)
        cb = New OleDbCommandBuilder(da3)
        da3.Fill(ds3, "productname")
        ' An unknown barcode leaves no row 0, so the sub stops before it is read.
        If ds3.Tables(0).Rows.Count = 0 Then Exit Sub
        txtproductname.Text = ds3.Tables(0).Rows(0).Item(0)
        txttaxper.Text = ds3.Tables(0).Rows(0).Item(1)
        txtsalerate.Select()
        ' Quantity defaults to 1 before any batch is chosen.
        txtqty.Text = 1

        ' The number of stock batches for the product decides the path. More than one opens the
        ' batch picker; otherwise the single batch's values fill the entry fields.
        cmd = New OleDbCommand("select count(s.batchno) from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
        cmd.Parameters.AddWithValue("?", txtproductname.Text)
        reader = cmd.ExecuteReader()


        While reader.Read
            ' With several batches, the batch grid lists every batch with its stock, rates, scheme
            ' and expiry. The item grid is hidden and focus moves to the batch grid so the user
            ' can pick one, then the sub exits.
            If reader(0) > 1 Then
                GroupBox7batchdetails.Show()
                DataGridView4posgride.Show()
                DataGridView4batch.Show()
                DataGridView4batch.Rows.Clear()
                reader.Close()
                cmd = New OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                reader = cmd.ExecuteReader()
                While reader.Read
                    DataGridView4batch.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                End While

                reader.Close()
                DataGridView4posgride.Hide()

                GroupBox7itemgride.Hide()
                DataGridView4batch.Select()
                Exit Sub
            Else
                reader.Close()

                cmd = New OleDbCommand("select s.batchno,s.mrprate,s.salerate,p.productname,s.totalstock from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                reader = cmd.ExecuteReader()
                While reader.Read
                    ' A null batch number only sets the batch to "-", and the rate, MRP and stock
                    ' fields keep their previous values.
                    If IsDBNull(reader(0)) Then
                        txtbatchno.Text = "-"
                    Else
                        txtbatchno.Text = reader(0)
                        txtmrp.Text = reader(1)
                        salerateitem = reader(2)
                        txtsalerate.Text = reader(2)
                        lblstocktotal.Text = reader(4)
                        txtqty.Select()
                        txtqty.Text = 1

                        If incusiverate = 1 Then


                            ' With inclusive rates on, tax is taken out of the stored rate as rate
                            ' − rate×tax/(100+tax). For example, 118 at 18% gives 118 − 118×18/118
                            ' = 100, rounded to two places.
                            txtsalerate.Text = Math.Round(Val(salerateitem) - Val(Val(salerateitem) * Val(txttaxper.Text) / Val(100 + Val(txttaxper.Text))), 2)

                        End If
                    End If

                End While
                reader.Close()
                Exit Sub
            End If

        End While
        ' Both branches above exit the sub, so this line runs only when the count query returns no
        ' row.
        DataGridView3.Hide()
    End Sub

    ''' <summary>
    ''' Lists every sale of the product in DataGridView3's current row to the account in txtname.
    ''' Regular bill lines are tagged SALE-W and estimate lines SALE-WEO. The item cell joins name,
    ''' quantity and free quantity, so 5 sold with 1 free shows as "name : 5+1".
    ''' </summary>
    Sub partyanditemsaledet()

        DataGridView1.Rows.Clear()
        DataGridView1.Show()
        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and s.productname=? and s.accountname=? ", cnt)
        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
        cmd.Parameters.AddWithValue("?", txtname.Text)
        reader = cmd.ExecuteReader()
        While reader.Read

            DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), "SALE-W")

        End While

        reader.Close()

        ' The same query shape runs on the estimate detail and header tables, so both kinds of
        ' bill appear in one grid.
        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and s.productname=? and s.accountname=?", cnt)
        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
        cmd.Parameters.AddWithValue("?", txtname.Text)
        reader = cmd.ExecuteReader()
        While reader.Read

            DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), "SALE-WEO")

        End While

        reader.Close()


    End Sub

    ''' <summary>
    ''' Like partyanditemsaledet but covers all accounts. It adds the account name as a column and
    ''' tags regular lines "W" instead of SALE-W.
    ''' </summary>
    Sub productsalesingle()

        DataGridView1.Rows.Clear()
        DataGridView1.Show()
        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and s.productname=?", cnt)
        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
        reader = cmd.ExecuteReader()
        While reader.Read

            DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "W")

        End While

        reader.Close()

        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and s.productname=?", cnt)
        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
        reader = cmd.ExecuteReader()
        While reader.Read

            DataGridView1.Rows.Add(reader(0), reader(1), reader(6) & " : " & reader(2) & "+" & reader(3), reader(4), reader(5), reader(7), "SALE-WEO")

        End While

        reader.Close()


    End Sub

End Class
