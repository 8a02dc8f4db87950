' Deletes a saved credit note and handles the item lookups used while entering one. A delete goes
' ahead only when the user's userlock row permits it. It then restores the party balance, takes
' the note's quantities back out of stock, logs the action to userwork, and removes the note's
' header and detail rows. The stock step must come before the row deletes because it reads the
' note's detail lines. Barcode entry resolves a product and either fills its single batch into the
' entry fields or opens a batch grid for the user to choose from. The history methods fill
' DataGridView1 with past wholesale and estimate sales of the product selected in DataGridView3,
' and every method shares the form's cmd, reader and cnt connection.
Imports System.Windows.Forms
Imports System.Drawing.Graphics
Imports System.Drawing.Drawing2D
Imports System.Data
Imports System.Data.OleDb
Partial Public Class salewhosaleposcreditnote
    Inherits System.Windows.Forms.Form

    Private Sub btndel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btndel.Click
        Try
            ' The user's lock flag is read first: a value of 0 allows deletion, and any other
            ' value shows the lock message. Only the first matching row is acted on (Exit Do). If
            ' the user has no userlock row, the loop never runs and the form stays open with
            ' nothing changed.
            cmd = New OleDbCommand("select saledelmed from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.txtusername.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If reader.Item(0) = 0 Then
                    ' The confirmation shows the entry number, and answering No skips every
                    ' database change below.
                    If (MsgBox("DO YOU WANT TO BILL DELETE : " & txtentryno.Text & " ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes) Then
                        ' The note's dues as saved go back onto the party's balance, which its
                        ' save lowered by them.
                        addbalance(storeddues())
                        ' Stock is adjusted before the deletes further down because stockless
                        ' reads the note's lines from creditnotedetail by entry number.
                        stockless()
                        Try
                            reader.Close()
                            ' Logs the delete in userwork with a fixed type and action, the entry
                            ' number twice, the entry date, the party, the net amount, the user,
                            ' the time label and today's date.
                            cmd = New OleDbCommand("insert into userwork values('POS-SALE','DELETE',?,?,?,?,?,?,?,? )", cnt)
                            cmd.Parameters.AddWithValue("?", txtentryno.Text)
                            cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                            cmd.Parameters.AddWithValue("?", txtentryno.Text)
                            cmd.Parameters.AddWithValue("?", txtname.Text)
                            cmd.Parameters.AddWithValue("?", Val(txtnetamt.Text))
                            cmd.Parameters.AddWithValue("?", accountwork.lblusername.Text)
                            cmd.Parameters.AddWithValue("?", accountwork.lbltime.Text)
                            cmd.Parameters.AddWithValue("?", Today)
                            cmd.ExecuteNonQuery()
                            ' Header and detail rows are both removed by the numeric value of the
                            ' entry number box.
                            cmd = New OleDbCommand("delete from creditnoteentry where entryno=?", cnt)
                            cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                            cmd.ExecuteNonQuery()
                            cmd = New OleDbCommand("delete from creditnotedetail where entryno=?", cnt)
                            cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                            cmd.ExecuteNonQuery()
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    End If
                Else
                    MsgBox("< Sorry Bill Delete Lock,Please Open Admin -->")
                    reader.Close()
                    Exit Sub
                End If
                ' This is reached whether or not the user confirmed, so answering No also closes
                ' the form.
                reader.Close()
                Me.Close()
                Exit Do
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reverses the stock effect of the current note: for each detail line, the returned plus free
    ''' quantity is subtracted from the matching product and batch in stockentry. The shared reader
    ''' is closed first because the caller may still have it open.
    ''' </summary>
    Public Sub stockless()
        Try
            reader.Close()
            cmd = New OleDbCommand("select saleqty,salefree,productname,batchno from creditnotedetail where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' In VB, + binds tighter than &, so the note's returned and free quantities are
                ' added before being put into the SQL text. For example, 10 returned and 2 free
                ' take 12 off totalstock.
                cmd = New OleDbCommand("update stockentry set totalstock=totalstock - " & Val(reader.Item(0)) + Val(reader.Item(1)) & " where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("?", reader.Item(2))
                cmd.Parameters.AddWithValue("?", reader.Item(3))
                cmd.ExecuteNonQuery()
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Refreshes salepointofsaleupdate's list with the wholesale sales dated on homepage's picked
    ''' day, since both ends of the range are that date. Entries are listed newest first, and their
    ''' net amounts are totalled into its txtnetamt. This form closes afterward, even after an
    ''' error.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            salepointofsaleupdate.txtnetamt.Text = 0
            salepointofsaleupdate.DataGridView1registrationrpt.Rows.Clear()
            ' Dates are written as MM-dd-yyyy inside # delimiters, the month-first literal form
            ' Access SQL reads. The trailing constant 0 fills the grid's last column.
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0 from saleentrywho where invdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                salepointofsaleupdate.DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6) & " , " & reader.Item(7), reader.Item(8))
                ' Running total is the Val of the box text plus this row's netamt; for example, 0
                ' + 250 gives 250, then 250 + 100 gives 350.
                salepointofsaleupdate.txtnetamt.Text = Val(salepointofsaleupdate.txtnetamt.Text) + reader.Item(2)
            Loop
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
    ''' Treats txtproductname as a barcode. If a product carries it, the box is replaced with the
    ''' product name, its tax percent is filled in, and the quantity defaults to 1.
    ''' </summary>
    Public Sub barcodebillset()
        Dim dojn As String
        reader.Close()
        Dim dstep As New DataSet
        Dim fdatan As OleDbDataAdapter
        Dim scmdbuild As OleDbCommandBuilder
        dojn = "select productname,saletax from productname  where barcodeno=?"
        fdatan = New OleDbDataAdapter(dojn, cnt)
        fdatan.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text)
        scmdbuild = New OleDbCommandBuilder(fdatan)
        fdatan.Fill(dstep, "productname")
        ' If no product carries this barcode, nothing is filled in.
        If dstep.Tables(0).Rows.Count = 0 Then Exit Sub
        txtproductname.Text = dstep.Tables(0).Rows(0)(0)
        txttaxper.Text = dstep.Tables(0).Rows(0)(1)
        txtsalerate.Select()
        txtqty.Text = 1
        ' The batch count decides the path: more than one batch opens the batch grid so the user
        ' can pick, and otherwise the single batch's figures are filled straight in. A count query
        ' returns one row, so the loop body runs once and both branches leave the method.
        cmd = New OleDbCommand("select count(s.batchno) from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
        cmd.Parameters.AddWithValue("?", txtproductname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            If reader.Item(0) > 1 Then
                GroupBox7batchdetails.Show()
                DataGridView4posgride.Show()
                DataGridView4batch.Show()
                DataGridView4batch.Rows.Clear()
                reader.Close()
                cmd = New OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView4batch.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                Loop
                reader.Close()
                DataGridView4posgride.Hide()
                GroupBox7itemgride.Hide()
                DataGridView4batch.Select()
                Exit Sub
            Else
                reader.Close()
                cmd = New OleDbCommand("select s.batchno,s.mrprate,s.salerate,p.productname,s.totalstock from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' A null batch number shows "-" and leaves the MRP, rate and stock fields as
                    ' they were.
                    If IsDBNull(reader.Item(0)) Then
                        txtbatchno.Text = "-"
                    Else
                        txtbatchno.Text = reader.Item(0)
                        txtmrp.Text = reader.Item(1)
                        salerateitem = reader.Item(2)
                        txtsalerate.Text = reader.Item(2)
                        lblstocktotal.Text = reader.Item(4)
                        txtqty.Select()
                        txtqty.Text = 1
                        ' When rates include tax (incusiverate = 1), the tax part is removed as
                        ' rate minus rate × tax / (100 + tax). For 118 at 18%, that is 118 − 118 ×
                        ' 18 / 118 = 100.
                        If incusiverate = 1 Then
                            txtsalerate.Text = Math.Round(Val(salerateitem) - Val(Val(salerateitem) * Val(txttaxper.Text) / Val((100 + Val(txttaxper.Text)))), 2)
                        End If
                    End If
                Loop
                reader.Close()
                Exit Sub
            End If
        Loop
        DataGridView3.Hide()
    End Sub
    ''' <summary>
    ''' Lists each earlier sale of the product selected in DataGridView3 to the party in txtname,
    ''' first from wholesale invoices (tagged SALE-W) and then from estimates (SALE-WEO). The joins
    ''' keep only detail lines whose header row exists. The third column packs product, quantity and
    ''' free quantity as "name : qty+free". DataGridView3 needs a current row.
    ''' </summary>
    Public Sub partyanditemsaledet()

        DataGridView1.Rows.Clear()
        DataGridView1.Show()
        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and s.productname=? and s.accountname=? ", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView3.CurrentRow.Cells(0).Value)
        cmd.Parameters.AddWithValue("?", txtname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(6) & " : " & reader.Item(2) & "+" & reader.Item(3), reader.Item(4), reader.Item(5), "SALE-W")
        Loop
        reader.Close()
        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and s.productname=? and s.accountname=?", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView3.CurrentRow.Cells(0).Value)
        cmd.Parameters.AddWithValue("?", txtname.Text)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(6) & " : " & reader.Item(2) & "+" & reader.Item(3), reader.Item(4), reader.Item(5), "SALE-WEO")
        Loop
        reader.Close()
    End Sub
    ''' <summary>
    ''' Gives the same two-source history as partyanditemsaledet, but for all parties, and adds each
    ''' sale's account name. Wholesale rows are tagged W and estimate rows SALE-WEO.
    ''' </summary>
    Public Sub productsalesingle()
        DataGridView1.Rows.Clear()
        DataGridView1.Show()
        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewhosaledetail s,saleentrywho ss  where s.entryno=ss.entryno and s.productname=?", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView3.CurrentRow.Cells(0).Value)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(6) & " : " & reader.Item(2) & "+" & reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(7), "W")
        Loop
        reader.Close()
        cmd = New OleDbCommand("select s.invdate,s.entryno,s.saleqty,s.salefree,s.purrate,s.disper1,s.productname,s.accountname from salewholsaleestmatedetail s,saleentrywhoest ss  where s.entryno=ss.entryno and s.productname=?", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView3.CurrentRow.Cells(0).Value)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(6) & " : " & reader.Item(2) & "+" & reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(7), "SALE-WEO")
        Loop
        reader.Close()
    End Sub
End Class
