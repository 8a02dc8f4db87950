' Handles the product-lookup grid on the sale form. Enter on a grid row fills the entry fields
' from stock and product data, applies any discount plan that is in date, and then either lists
' batches to choose from or sets the batch and rate directly. F4 opens the product editor filled
' from the master record. Other keys open related forms or toggle panels. itemcoloursetup runs
' after a click on the sale grid and compares each line's tax and name with the product master.
' All queries share the same command, reader and connection fields, so each reader is closed
' before the next command runs.
Imports System.Data.OleDb
Partial Public Class salewhosaleposjms
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The single-key Ifs at the top run for any key. After them, Back, Enter and every other key
    ''' each take their own branch, so F4 and the CheckBox4 check are reached only for keys other
    ''' than Back and Enter.
    ''' </summary>
    Private Sub DataGridView3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView3.KeyDown
        ' Keys.Menu is the Alt key.
        If e.KeyCode = Keys.Menu Then
            AddOwnedForm(saleorderquick)
            saleorderquick.Show()
        End If
        If e.KeyCode = Keys.ShiftKey Then
            GroupBox7item.Show()
        End If
        If e.KeyCode = Keys.F9 Then
            CheckBox4.Checked = True
        End If
        If e.KeyCode = Keys.F10 Then
            partyanditemsaledet()
        End If
        If e.KeyCode = Keys.F2 Then
            productsalesingle()
        End If
        If e.KeyCode = Keys.F7 Then
            AddOwnedForm(producthistory)
            producthistory.Show()
            ' Passes the selected product name and the accounting start date to the history form.
            producthistory.txtname.Text = DataGridView3.CurrentRow.Cells(0).Value
            producthistory.DATETIMEPIKERreg.Text = accountwork.DateTimePicker1start.Text
        End If
        If e.KeyCode = Keys.F3 Then
            AddOwnedForm(productnameentry)
            productnameentry.Show()
        End If
        If e.KeyCode = Keys.Escape Then
            DataGridView3.Hide()
        End If
        If e.KeyCode = Keys.Back Then
            txtproductname.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            CheckBox4.Checked = False
            If DataGridView3.CurrentRow Is Nothing Then Exit Sub
            ' Enter takes the name from the first cell of the selected row, and every later query
            ' uses that text as its parameter.
            txtproductname.Text = DataGridView3.CurrentRow.Cells(0).Value
            ' Joins stock to the product master by name. If several stock rows match, the loop
            ' overwrites the fields each time, so the last row read wins.
            cmd = New OleDbCommand("select s.SaleRate,s.mrprate,p.saletax,p.unitname,s.totalstock from stockentry s,productname p where p.productname=s.productname and s.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                txtsalerate.Text = reader.Item(0)
                txtmrp.Text = reader.Item(1)
                txttaxper.Text = reader.Item(2)
                Label61.Text = reader.Item(3)
                lblstocktotal.Text = reader.Item(4)
            End While
            reader.Close()
            ' A stored rate of "0" is cleared so the field shows blank rather than zero.
            If txtsalerate.Text = "0" Then
                txtsalerate.Text = ""
            End If
            If txtmrp.Text = "0" Then
                txtmrp.Text = ""
            End If
            ' The unit name from the product master becomes the header of column 4 on the sale
            ' grid.
            DataGridView1sale.Columns(4).HeaderText = Label61.Text
            DataGridView3.Hide()
            txtproductname.BackColor = Color.White
            txtsalerate.BackColor = Color.Yellow
            ' The discount fields default to 0, so they stay zero when no plan matches today's
            ' entry date.
            txtdisper.Text = 0
            txtdisamt.Text = 0
            Dim ffromdate, ftodate As Date
            Try
                cmd = New OleDbCommand("select disper,disamt,fromdate,todate from productdiscountplan where productname=? and productcode <> 0", cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                reader = cmd.ExecuteReader
                While reader.Read = True

                    ffromdate = reader.Item(2)
                    ftodate = reader.Item(3)

                    ' The date window includes both ends. If more than one plan covers the entry
                    ' date, the last matching row read sets the values.
                    If DateTimePicker3entry.Value.Date >= ffromdate And DateTimePicker3entry.Value.Date <= ftodate Then
                        txtdisper.Text = reader.Item(0)
                        txtdisamt.Text = reader.Item(1)
                    End If
                End While
                reader.Close()

            Catch ex As Exception
                ' Closing the reader here lets the queries after the error still run on the shared
                ' connection.
                If reader IsNot Nothing Then reader.Close()
                MsgBox(ex.Message)
            End Try

            ' A count of more than one batch sends the user to the batch grid to choose one.
            ' Otherwise the single batch's values are loaded directly below.
            cmd = New OleDbCommand("select count(s.batchno) from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                If reader.Item(0) > 1 Then
                    GroupBox7batchdetails.Show()
                    DataGridView4posgride.Show()
                    DataGridView4batch.Show()
                    DataGridView4batch.Rows.Clear()
                    ' The count reader must be closed before the batch query reuses the command
                    ' and the connection.
                    reader.Close()
                    cmd = New OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", txtproductname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read = True
                        DataGridView4batch.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                    End While
                    reader.Close()
                    DataGridView4posgride.Hide()
                    GroupBox7itemgride.Hide()
                    DataGridView4batch.Select()
                    ' Exits before the single-batch path so that focus stays on the batch grid for
                    ' the user's choice.
                    Exit Sub
                End If
                reader.Close()
                cmd = New OleDbCommand("select batchno,mrprate,salerate from stockentry  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                reader = cmd.ExecuteReader
                While reader.Read = True
                    ' A stock row with no batch number shows "-" and leaves the rates as the first
                    ' query set them.
                    If IsDBNull(reader.Item(0)) = True Then
                        txtbatchno.Text = "-"
                    Else
                        txtbatchno.Text = reader.Item(0)
                        ' The header text of sale-grid column 3 decides the pricing basis. "MRP"
                        ' copies the MRP into the sale rate, and "SALE" uses the stored sale rate.
                        If DataGridView1sale.Columns(3).HeaderText = "MRP" Then
                            txtmrp.Text = reader.Item(1)
                            salerateitem = txtmrp.Text
                            txtsalerate.Text = txtmrp.Text
                        End If
                        If DataGridView1sale.Columns(3).HeaderText = "SALE" Then
                            salerateitem = reader.Item(2)
                            txtsalerate.Text = reader.Item(2)
                            txtmrp.Text = reader.Item(1)
                        End If
                        ' When incusiverate is 1, the rate is treated as tax-inclusive and the tax
                        ' is taken out. For example, a rate of 118 at 18% becomes 118 - 118*18/118
                        ' = 100.
                        If incusiverate = 1 Then
                            txtsalerate.Text = Math.Round(Val(salerateitem) - Val(Val(salerateitem) * Val(txttaxper.Text) / Val(100 + Val(txttaxper.Text))), 2)
                        End If
                    End If
                End While
                reader.Close()
                ' A zero rate can appear as "0", "0.0" or "0.00" depending on how it was stored,
                ' so all three are checked. Either way, focus goes to the field named by
                ' stopcursor.
                If txtsalerate.Text = "0" Or txtsalerate.Text = "0.00" Or txtsalerate.Text = "0.0" Then
                    txtsalerate.BackColor = Color.Yellow
                    If stopcursor = "MRP" Then
                        txtmrp.Select()
                    ElseIf stopcursor = "SALE" Then
                        txtsalerate.Select()
                    ElseIf stopcursor = "QTY" Then
                        txtqty.Select()
                    End If
                Else
                    txtsalerate.BackColor = Color.White
                    txtqty.BackColor = Color.Yellow
                    If stopcursor = "MRP" Then
                        txtmrp.Select()
                    ElseIf stopcursor = "SALE" Then
                        txtsalerate.Select()
                    ElseIf stopcursor = "QTY" Then
                        txtqty.Select()
                    End If
                End If
                ' Leaves after the first row of the count result, so the sale-history code below
                ' runs only when the count query returns no row.
                Exit Sub
            End While

            DataGridView1.Show()
            DataGridView1.Rows.Clear()
            ' Lists past sales of this product to the party in txtname. Quantity and free quantity
            ' are joined as "qty+free", for example "10+2".
            cmd = New OleDbCommand("select invdate,entryno,saleqty,salefree,purrate,disper1 from salewhosaledetail  where productname=? and accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtproductname.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), (reader.Item(2) & "+" & reader.Item(3)), reader.Item(4), reader.Item(5))
            End While
            reader.Close()
            txtsalerate.Select()
        Else
            If e.KeyCode = Keys.F4 Then
                ' The editor form is filled only if the user confirms. The stock check after this
                ' block runs whatever the answer.
                If MsgBox("DO YOU WANT TO PRODUCT UPDATE -------->", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Try
                        AddOwnedForm(productnameentry)
                        productnameentry.Show()
                        ' Marks the editor as being in update mode and changes the editor's
                        ' buttons and labels to match.
                        productnameentry.lblproductutentrytype.Text = "UPDATE.PRODUCT"
                        purchaseentry.txtboxpack.Enabled = True
                        productnameentry.CheckBox3.Enabled = False
                        productnameentry.Button1.Show()
                        productnameentry.Button3.Show()
                        productnameentry.Button7.Hide()
                        productnameentry.Label3.Text = "Hindi Name:"

                        Dim AD As OleDbDataAdapter
                        Dim CB As OleDbCommandBuilder
                        Dim ds As DataSet

                        Dim p As String
                        ds = New DataSet
                        p = "select * from productname where productname=?"
                        AD = New OleDbDataAdapter(p, cnt)
                        ' Convert.ToString turns a null cell into an empty string, so the query
                        ' still runs.
                        AD.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                        CB = New OleDbCommandBuilder(AD)
                        AD.Fill(ds, "productname")
                        ' Fields are read by column position, 0 to 18 and then 22 to 25, so the
                        ' editor depends on the column order of the productname table. If no row
                        ' matches, Rows(0) throws and the Catch shows the message.
                        productnameentry.txtserialno.Text = ds.Tables(0).Rows(0).Item(0)
                        productnameentry.cmbgroup.Text = ds.Tables(0).Rows(0).Item(1)
                        productnameentry.cmbproductname.Text = ds.Tables(0).Rows(0).Item(2)
                        productnameentry.txtproductnamedit.Text = ds.Tables(0).Rows(0).Item(2)
                        productnameentry.txtcompanyname.Text = ds.Tables(0).Rows(0).Item(3)
                        productnameentry.txtmfg.Text = ds.Tables(0).Rows(0).Item(4)
                        productnameentry.cmbunit.Text = ds.Tables(0).Rows(0).Item(5)
                        productnameentry.txtpack1.Text = ds.Tables(0).Rows(0).Item(6)
                        productnameentry.txtpack2loose.Text = ds.Tables(0).Rows(0).Item(7)
                        productnameentry.txtoldpack.Text = ds.Tables(0).Rows(0).Item(7)
                        productnameentry.txthsncode.Text = ds.Tables(0).Rows(0).Item(8)
                        productnameentry.cmbpurtax.Text = ds.Tables(0).Rows(0).Item(9)
                        productnameentry.cmbsaletax.Text = ds.Tables(0).Rows(0).Item(10)
                        productnameentry.cmbmedicine.Text = ds.Tables(0).Rows(0).Item(11)
                        productnameentry.cmbdays.Text = ds.Tables(0).Rows(0).Item(12)
                        productnameentry.cmbtime.Text = ds.Tables(0).Rows(0).Item(13)
                        productnameentry.cnbdose.Text = ds.Tables(0).Rows(0).Item(14)
                        productnameentry.txtbarcodeno.Text = ds.Tables(0).Rows(0).Item(15)
                        productnameentry.txtboxqty.Text = ds.Tables(0).Rows(0).Item(16)
                        productnameentry.txtcomposition.Text = ds.Tables(0).Rows(0).Item(17)
                        productnameentry.txtminqty.Text = ds.Tables(0).Rows(0).Item(18)
                        productnameentry.txtsalerate.Text = ds.Tables(0).Rows(0).Item(22)
                        productnameentry.txtcessper.Text = ds.Tables(0).Rows(0).Item(23)
                        productnameentry.txtcessamt.Text = ds.Tables(0).Rows(0).Item(24)
                        productnameentry.txtrackno.Text = ds.Tables(0).Rows(0).Item(25)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                    Try
                        productnameentry.CheckBox3.Checked = True
                        productnameentry.GroupBox4.Show()
                        productnameentry.DataGridView1opening.Rows.Clear()
                        ' Loads each batch's opening stock and rates into the editor's opening
                        ' grid, looked up by the name just placed in the editor.
                        cmd = New OleDbCommand("select batchno,oppqty,opploose,mrprate,salerate,traderate,purrate,expirydate from stockentry where productname=?", cnt)
                        cmd.Parameters.AddWithValue("?", productnameentry.txtproductnamedit.Text)
                        reader = cmd.ExecuteReader
                        While reader.Read = True
                            productnameentry.DataGridView1opening.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                        End While
                        reader.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
                ' If the product has any stock entries, box quantity editing in the editor is
                ' turned off.
                cmd = New OleDbCommand("select productname from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    productnameentry.txtboxqty.Enabled = False
                End While
                reader.Close()
            End If
            ' F9 sets CheckBox4, so pressing F9 and then another key brings up the item panel.
            If CheckBox4.Checked = True Then
                GroupBox7item.Show()
            End If
        End If
    End Sub
    ''' <summary>
    ''' CheckBox3 simply shows or hides the lookup grid.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            DataGridView3.Show()
        Else
            DataGridView3.Hide()
        End If
    End Sub

    Private Sub Button1_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)

    End Sub

    ''' <summary>
    ''' Although the name says DataGridView1, this handles clicks on DataGridView1sale. It shows the
    ''' clicked line's product name, sets CheckBox4 and recolours every line.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1sale.CellClick
        Label112.Show()
        Label112.Text = DataGridView1sale.CurrentRow.Cells(0).Value
        CheckBox4.Checked = True
        CheckBox4.Show()
        itemcoloursetup()
    End Sub
    ''' <summary>
    ''' Visits every row of the sale grid and runs two lookups per row. A row whose product is not
    ''' in the master gets no reader rows, so its colours are left as they were.
    ''' </summary>
    Sub itemcoloursetup()
        For i As Integer = 0 To DataGridView1sale.Rows.Count - 1
            Try
                cmd = New OleDbCommand("select saletax from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    ' A tax percent in column 7 that differs from the master's sale tax is shown
                    ' red on white. A matching value is reset to black on white.
                    If reader.Item(0) <> Val(DataGridView1sale.Rows(i).Cells(7).Value) Then
                        DataGridView1sale.Rows(i).Cells(7).Style.BackColor = Color.Red
                        DataGridView1sale.Rows(i).Cells(7).Style.ForeColor = Color.White
                    Else
                        DataGridView1sale.Rows(i).Cells(7).Style.BackColor = Color.White
                        DataGridView1sale.Rows(i).Cells(7).Style.ForeColor = Color.Black
                    End If
                End While
                reader.Close()
            Catch ex As Exception
                ' Closes the reader so the name check for the same row can still run on the
                ' connection.
                If reader IsNot Nothing Then reader.Close()
                MsgBox(ex.Message)
            End Try
            Try
                cmd = New OleDbCommand("select productname from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    ' The product cell turns red when the stored name differs from the grid text
                    ' by the database's comparison. An exact match resets it to black on white.
                    If reader.Item(0) <> DataGridView1sale.Rows(i).Cells(0).Value Then
                        DataGridView1sale.Rows(i).Cells(0).Style.BackColor = Color.Red
                        DataGridView1sale.Rows(i).Cells(0).Style.ForeColor = Color.White
                    Else
                        DataGridView1sale.Rows(i).Cells(0).Style.BackColor = Color.White
                        DataGridView1sale.Rows(i).Cells(0).Style.ForeColor = Color.Black
                    End If
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        Next
    End Sub

End Class
