' Deletes a wholesale POS sale bill once the user's delete lock allows it, putting the sold and
' free quantities back into stock and writing an audit row first. It also loads today's bills into
' the update form, fills item fields from a scanned barcode, and lists a product's past sales from
' both the sale and estimate tables. All methods share the form-level cmd, reader and cnt, so most
' steps close reader before opening another. stockless must run before the detail rows are
' deleted, because it reads those rows to restore stock, and it reports failure through
' stocklessrestorefailed.
Imports System.Data
Imports System.Data.OleDb
Partial Public Class salewhosaleposjms
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by stockless when restoring stock throws. The delete handler checks it and then skips
    ''' the audit row and both deletes, so a bill is not removed after its stock was only partly
    ''' returned.
    ''' </summary>
    Private stocklessrestorefailed As Boolean

    Private Sub btndel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndel.Click
        Try
            ' Reads the logged-in user's saledelmed flag: 0 allows deletion and any other value
            ' shows the lock message. Only the first row counts, because the loop always leaves
            ' after one pass.
            cmd = New OleDbCommand("select saledelmed from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.txtusername.Text)
            reader = cmd.ExecuteReader
            While (reader.Read)
                If reader.Item(0) = 0 Then


                    If MsgBox("DO YOU WANT TO BILL DELETE : " & txtentryno.Text & " ", vbYesNo + vbInformation) = vbYes Then
                        ' stockless runs here, before the deletes below, while the bill's
                        ' salewhosaledetail rows still exist to be read.
                        realtimepartydues()
                        stockless()
                        Try
                            ' Closes whatever reader is still open on the shared connection before
                            ' the commands below reuse it.
                            reader.Close()
                            If stocklessrestorefailed Then Exit Sub
                            ' The audit row holds fixed kind and action values, then the entry
                            ' number twice, bill date, party name, net amount, user, time and
                            ' today's date.
                            cmd = New OleDbCommand("insert into userwork values('POS-SALE','DELETE',?,?,?,?,?,?,?,? )", cnt)
                            cmd.Parameters.AddWithValue("?", txtentryno.Text)
                            cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                            cmd.Parameters.AddWithValue("?", txtentryno.Text)
                            cmd.Parameters.AddWithValue("?", txtname.Text)
                            cmd.Parameters.AddWithValue("?", txtnetamt.Text)
                            cmd.Parameters.AddWithValue("?", accountwork.lblusername.Text)
                            cmd.Parameters.AddWithValue("?", accountwork.lbltime.Text)
                            cmd.Parameters.AddWithValue("?", accountwork.DATETIMEPIKER1today.Text)
                            cmd.ExecuteNonQuery()
                            ' The header and its detail lines are both keyed by entryno, so the
                            ' same text removes the whole bill.
                            cmd = New OleDbCommand("delete from saleentrywho where entryno=?", cnt)
                            cmd.Parameters.AddWithValue("?", txtentryno.Text)
                            cmd.ExecuteNonQuery()

                            cmd = New OleDbCommand("delete from salewhosaledetail where entryno=?", cnt)
                            cmd.Parameters.AddWithValue("?", txtentryno.Text)
                            cmd.ExecuteNonQuery()

                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    End If
                Else
                    reader.Close()
                    MsgBox("< Sorry Bill Delete Lock,Please Open Admin -->")
                    Exit Sub
                End If
                ' Reached whether the user answered yes or no, so the form closes after either
                ' answer.
                reader.Close()
                Me.Close()
                Exit While
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' For each detail line of the current bill, adds sold plus free quantity back to the matching
    ''' product and batch in stockentry. Example: saleqty 10 and salefree 2 raise that batch's
    ''' totalstock by 12. Any exception stops the loop and sets stocklessrestorefailed.
    ''' </summary>
    Public Sub stockless()
        stocklessrestorefailed = False
        Try
            reader.Close()
            cmd = New OleDbCommand("select saleqty,salefree,productname,batchno from salewhosaledetail where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            reader = cmd.ExecuteReader

            While reader.Read

                cmd = New OleDbCommand("update stockentry set totalstock=totalstock + ? where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(reader.Item(0)) + Val(reader.Item(1)))
                cmd.Parameters.AddWithValue("?", reader.Item(2))
                cmd.Parameters.AddWithValue("?", reader.Item(3))
                cmd.ExecuteNonQuery()


            End While
            reader.Close()
        Catch ex As Exception
            ' Lines already updated stay updated; the flag only stops the caller from going on to
            ' delete the bill.
            stocklessrestorefailed = True
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refills the update form's grid with the bills dated today, newest entry first, and totals
    ''' their net amounts. Example: bills of 150 and 250 leave txtnetamt at 400. The two address
    ''' lines are joined with " , ", the last column is the constant 0, and this form closes even if
    ''' the query fails.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try


            salepointofsaleupdate.txtnetamt.Text = 0

            salepointofsaleupdate.DataGridView1registrationrpt.Rows.Clear()

            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0 from saleentrywho where invdate between ? and ? order by entryno desc", cnt)
            ' Both bounds are the same date part of today, so only bills dated today match.
            cmd.Parameters.AddWithValue("?", homepage.DATETIMEPIKER1today.Value.Date)
            cmd.Parameters.AddWithValue("?", homepage.DATETIMEPIKER1today.Value.Date)
            reader = cmd.ExecuteReader

            While (reader.Read)


                salepointofsaleupdate.DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6) & " , " & reader.Item(7), reader.Item(8))

                salepointofsaleupdate.txtnetamt.Text = Val(salepointofsaleupdate.txtnetamt.Text) + (reader.Item(2))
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
    ''' Treats txtproductname as a barcode. If no product has that barcode it exits and leaves the
    ''' text as typed. Otherwise it replaces the text with the product name, fills the tax and sets
    ''' quantity 1. It then either shows the batch grid, when the product has more than one stock
    ''' batch, or fills the batch fields straight from stock.
    ''' </summary>
    Public Sub barcodebillset()
        reader.Close()
        Dim mydataset12 As New DataSet
        Dim sqlselect12 As String = "select productname,saletax from productname  where barcodeno=?"
        Dim da12 As OleDbDataAdapter = New OleDbDataAdapter(sqlselect12, cnt)
        da12.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text)
        Dim mycommandbulder12 As New OleDbCommandBuilder(da12)
        da12.Fill(mydataset12, "productname")
        If mydataset12.Tables(0).Rows.Count = 0 Then Exit Sub
        txtproductname.Text = mydataset12.Tables(0).Rows(0).Item(0)
        txttaxper.Text = mydataset12.Tables(0).Rows(0).Item(1)
        txtsalerate.Select()
        txtqty.Text = 1
        cmd = New OleDbCommand("select count(s.batchno) from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
        cmd.Parameters.AddWithValue("?", txtproductname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read)
            ' More than one batch means the user must pick one, so the batch list is loaded and
            ' focused and the item grid is hidden.
            If reader.Item(0) > 1 Then
                GroupBox7batchdetails.Show()
                DataGridView4posgride.Show()
                DataGridView4batch.Show()
                DataGridView4batch.Rows.Clear()
                cmd = New OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                ' The count reader is closed only after the new command is built but before it
                ' runs, because both use the same connection.
                reader.Close()
                reader = cmd.ExecuteReader
                While (reader.Read)

                    DataGridView4batch.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                End While
                reader.Close()
                DataGridView4posgride.Hide()
                GroupBox7itemgride.Hide()
                DataGridView4batch.Select()


                Exit Sub
            Else

                reader.Close()

                ' With at most one batch, the loop fills the fields from that batch's row, if one
                ' exists.
                cmd = New OleDbCommand("select s.batchno,s.mrprate,s.salerate,p.productname,s.totalstock from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                reader = cmd.ExecuteReader
                While (reader.Read)
                    ' A null batch number shows "-" and leaves the rate, MRP and stock fields as
                    ' they were.
                    If IsDBNull(reader.Item(0)) Then
                        txtbatchno.Text = "-"
                    Else
                        txtbatchno.Text = reader.Item(0)
                        txtmrp.Text = reader.Item(1)
                        salerateitem = (reader.Item(2))
                        txtsalerate.Text = reader.Item(2)

                        lblstocktotal.Text = reader.Item(4)
                        txtqty.Select()
                        txtqty.Text = 1
                        ' When incusiverate is 1, the stored rate includes tax, so the tax part is
                        ' removed: rate minus rate*tax/(100+tax). Example: 118 at 18% gives 118 -
                        ' 21.24... = 100.00 after rounding.
                        If incusiverate = 1 Then
                            txtsalerate.Text = Math.Round(Val(salerateitem) - Val(Val(salerateitem) * Val(txttaxper.Text) / Val(100 + Val(txttaxper.Text))), 2)
                        End If


                    End If

                End While
                reader.Close()
                Exit Sub
            End If
        End While
        DataGridView3.Hide()
    End Sub
    ''' <summary>
    ''' Lists every sale of the product in DataGridView3's current row to the party in txtname. Rows
    ''' come first from the wholesale tables, tagged SALE-W, and then from the estimate tables,
    ''' tagged SALE-WEO. Quantity is shown as "name : qty+free". DataGridView3 must have a current
    ''' row, or reading its cell throws.
    ''' </summary>
    Public Sub partyanditemsaledet()
        DataGridView1.Rows.Clear()


        DataGridView1.Show()
        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and s.productname=? and s.accountname=? ", cnt)
        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
        cmd.Parameters.AddWithValue("?", txtname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())


            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(6) & " : " & reader.Item(2) & "+" & reader.Item(3), reader.Item(4), reader.Item(5), "SALE-W")

        End While
        reader.Close()
        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and s.productname=? and s.accountname=?", cnt)
        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
        cmd.Parameters.AddWithValue("?", txtname.Text)
        reader = cmd.ExecuteReader
        While (reader.Read())


            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(6) & " : " & reader.Item(2) & "+" & reader.Item(3), reader.Item(4), reader.Item(5), "SALE-WEO")

        End While
        reader.Close()
    End Sub
    ''' <summary>
    ''' Same as partyanditemsaledet but for all parties: an account name column is added, and
    ''' wholesale rows are tagged "W" while estimate rows are tagged SALE-WEO.
    ''' </summary>
    Public Sub productsalesingle()
        DataGridView1.Rows.Clear()


        DataGridView1.Show()
        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and s.productname=?", cnt)
        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
        reader = cmd.ExecuteReader
        While (reader.Read())


            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(6) & " : " & reader.Item(2) & "+" & reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(7), "W")

        End While
        reader.Close()
        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and s.productname=?", cnt)
        cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
        reader = cmd.ExecuteReader
        While (reader.Read())


            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(6) & " : " & reader.Item(2) & "+" & reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(7), "SALE-WEO")

        End While
        reader.Close()
    End Sub
End Class
