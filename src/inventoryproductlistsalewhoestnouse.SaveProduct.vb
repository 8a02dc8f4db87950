' Adds a new product record from this form and shows stock and price details for products already
' in the grid. The save handler first checks the required fields and rejects a name that the
' productname table already holds. It then inserts the row, adds it to the grid, works out the
' next serial number and barcode, and resets the inputs. Every query goes through the shared
' command, reader and connection objects. So each step closes the shared reader before it opens
' another one.
Imports System.Data.OleDb
Partial Public Class inventoryproductlistsalewhoestnouse
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' A tax box holding nothing or a single space counts as empty, so the user is sent back to
        ' that box.
        If cmbsaletax.Text = "" Or cmbsaletax.Text = " " Then
            MsgBox("<-- Please Select Sale Tax -->")
            cmbsaletax.Select()
            Exit Sub
        End If
        If cmbpurtax.Text = "" Or cmbpurtax.Text = " " Then
            MsgBox("<-- Please Select Purchase Tax -->")
            cmbpurtax.Select()
            Exit Sub
        End If
        ' A blank or non-numeric pack2 defaults to 1. For example, "abc" gives Val = 0, so the box
        ' becomes 1.
        If txtpack2.Text = "" OrElse Val(txtpack2.Text) = 0 Then
            txtpack2.Text = 1
        End If
        If cmbunit.Text = "" Then
            MsgBox("<-- Please Select Unit Name -->")
            cmbunit.Select()
            Exit Sub
        End If
        If cmbproductname.Text = "" Then
            MsgBox("<-- Please Enter Product Name -->")
            cmbproductname.Select()
            Exit Sub
        End If
        If txtcompanyname.Text = "" Then
            MsgBox("<--- Please Select Company Name --->")
            txtcompanyname.Select()
            Exit Sub
        End If
        ' The shared reader may still be open from an earlier query on this connection, so it is
        ' closed before the duplicate check opens a new one.
        connection.reader.Close()
        Try
            connection.cmd = New OleDbCommand("select productname from productname where productname=?", connection.cnt)
            connection.cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read
                ' Any returned row with the same text, in any letter case, counts as a duplicate
                ' and stops the save.
                If String.Equals(connection.reader.Item(0).ToString(), cmbproductname.Text, StringComparison.CurrentCultureIgnoreCase) Then
                    MsgBox(" <- Dublicate Product Name. ->")
                    connection.reader.Close()
                    Exit Sub
                End If
            Loop
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Answering No saves nothing and leaves every field as typed.
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            ' Marks whether the insert itself succeeded. If the insert fails, the handler exits
            ' with the form untouched. If a later step fails, the reset below still runs.
            Dim saved As Boolean = False
            Try
                connection.reader.Close()
                ' OleDb binds the ? markers by position, not by parameter name. There are 11
                ' markers, then four literal '0' columns, then four more markers, then four
                ' literal zeros. The AddWithValue calls must keep exactly this order to match the
                ' table's column order.
                connection.cmd = New OleDbCommand("insert into productname values(?,?,?,?,?,?,?,?,?,?,?,'0','0','0','0',?,?,?,?,'0',0,0,0  )", connection.cnt)
                connection.cmd.Parameters.AddWithValue("@serialno", txtserialno.Text)
                connection.cmd.Parameters.AddWithValue("@groupname", cmbgroup.Text)
                connection.cmd.Parameters.AddWithValue("@productname", cmbproductname.Text)
                connection.cmd.Parameters.AddWithValue("@companyname", txtcompanyname.Text)
                connection.cmd.Parameters.AddWithValue("@mfg", txtmfg.Text)
                connection.cmd.Parameters.AddWithValue("@unit", cmbunit.Text)
                connection.cmd.Parameters.AddWithValue("@pack1", txtpack1.Text)
                connection.cmd.Parameters.AddWithValue("@pack2", txtpack2.Text)
                connection.cmd.Parameters.AddWithValue("@hsncode", txthsncode.Text)
                connection.cmd.Parameters.AddWithValue("@purtax", cmbpurtax.Text)
                connection.cmd.Parameters.AddWithValue("@saletax", cmbsaletax.Text)
                connection.cmd.Parameters.AddWithValue("@barcodeno", txtbarcodeno.Text)
                connection.cmd.Parameters.AddWithValue("@packqty", txtpackqty.Text)
                connection.cmd.Parameters.AddWithValue("@compositionname", txtcomposition.Text)
                connection.cmd.Parameters.AddWithValue("@minqty", txtminqty.Text)
                connection.cmd.ExecuteNonQuery()
                saved = True
                DataGridView1.Rows.Add(cmbproductname.Text, txtserialno.Text)
                ' The next serial number is the highest stored serial plus one. If the table has
                ' no serials, max returns NULL and every field restarts at 1. For example, a max
                ' of 41 gives serial 42 and barcode "42" & "000" & "42" = "4200042".
                connection.cmd = New OleDbCommand("select max(serialno)+1 from productname", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read
                    If IsDBNull(connection.reader(0)) Then
                        txtserialno.Text = 1
                        txtserialno.Text = 1
                        txtbatchbarcode.Text = 1
                        txtbarcodeno.Text = 1
                    Else
                        txtserialno.Text = connection.reader(0)
                        txtserialno.Text = connection.reader(0)
                        txtbatchbarcode.Text = connection.reader(0) & "000" & connection.reader(0)
                        txtbarcodeno.Text = connection.reader(0) & "000" & connection.reader(0)
                    End If
                Loop
                connection.reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                If Not saved Then Exit Sub
            End Try
            ' The saved name is copied into the discharge summary's medicine box before the name
            ' field is cleared.
            dischargesummary.cmbmedicine.Text = cmbproductname.Text
            ' Restores the default inputs so the next product can be entered straight away.
            cmbgroup.Text = "GENERAL"
            cmbproductname.Text = ""
            TextBox1.Text = ""
            txtmfg.Text = " "
            cmbunit.Text = "PCS"
            txtpack1.Text = 1
            txtpack2.Text = 2
            txthsncode.Text = 0
            txtminqty.Text = 0
            txtcomposition.Text = 0
            stockreportshort.Enabled = True
            cmbgroup.Select()
        End If
    End Sub
    ''' <summary>
    ''' Fills the sale entry form's batch fields from stock rows that still have a nonzero total for
    ''' the product named there. Each row read overwrites the fields, so the last row returned is
    ''' the one shown. The caller must have closed the shared reader first.
    ''' </summary>
    Sub fifobatchnoshow()
        connection.cmd = New OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock<>0", connection.cnt)
        connection.cmd.Parameters.AddWithValue("@productname", saleentrywhoestnouse.txtproductname.Text)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            saleentrywhoestnouse.txtbatchstock.Text = connection.reader(0)
            saleentrywhoestnouse.txtbatchno.Text = connection.reader(1)
            saleentrywhoestnouse.txtmrp.Text = connection.reader(2)
            saleentrywhoestnouse.txtsalerate.Text = connection.reader(3)
            saleentrywhoestnouse.txttax.Text = connection.reader(4)
        Loop
        connection.reader.Close()
    End Sub
    ''' <summary>
    ''' Opening purchase entry as an owned form keeps it tied to this form's minimise and close.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.AddOwnedForm(purchaseentry)
        purchaseentry.Show()
    End Sub
    ''' <summary>
    ''' Shows details for the product in the first cell of the grid's current row. It does nothing
    ''' when the grid is empty.
    ''' </summary>
    Sub iteminfodetals()
        If DataGridView1.Rows.Count > 0 Then
            Try
                ' Labels are reset to "-" first. If the lookup finds no row, Rows(0) throws, the
                ' message is shown, and the dashes remain.
                lblhsncode.Text = "-"
                lblgstper.Text = "-"
                lblsalt.Text = "-"
                lblbarcode.Text = "-"
                lblperbox.Text = "-"
                lblconvpack.Text = "-"
                Dim ds As New DataSet
                Dim str As String = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2 from productname where productname=?"
                Dim da As New OleDbDataAdapter(str, cnt)
                da.SelectCommand.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                Dim dcb As New OleDbCommandBuilder(da)
                da.Fill(ds, "productname")
                lblhsncode.Text = ds.Tables(0).Rows(0).Item(0)
                lblgstper.Text = ds.Tables(0).Rows(0).Item(1)
                lblsalt.Text = ds.Tables(0).Rows(0).Item(2)
                lblbarcode.Text = ds.Tables(0).Rows(0).Item(3)
                lblperbox.Text = ds.Tables(0).Rows(0).Item(4)
                lblconvpack.Text = ds.Tables(0).Rows(0).Item(5)
            Catch ex As Exception

                MsgBox(ex.Message)
            End Try
            Try
                lblpurrate.Text = "-"
                lblsalerate.Text = "-"
                lblscheme.Text = "-"
                lblprofitper.Text = "-"

                ' The count of stock batches decides whether any rates are looked up. A product
                ' with no stock rows keeps "-" in the rate labels.
                cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value()))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If reader.Item(0) > 0 Then
                        Dim ds As New DataSet
                        Dim str As String = "select purrate,salerate,scheme,disper from stockentry where productname=?"
                        Dim da As New OleDbDataAdapter(str, cnt)
                        da.SelectCommand.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1.CurrentRow.Cells(0).Value))
                        Dim dcb As New OleDbCommandBuilder(da)
                        da.Fill(ds, "stockentry")
                        ' Only the first stock row's rates are shown, even when several batches
                        ' exist.
                        lblpurrate.Text = ds.Tables(0).Rows(0).Item(0)
                        lblsalerate.Text = ds.Tables(0).Rows(0).Item(1)
                        ' Profit percent is (sale - purchase) * 100 / purchase, rounded to 2
                        ' places. It is skipped when the purchase rate is 0. For example, purchase
                        ' 80 and sale 100 give "25 (Profit Amt:.20)".
                        If Val(lblpurrate.Text) <> 0 Then lblprofitper.Text = Math.Round(Val(Val(lblsalerate.Text) - Val(lblpurrate.Text)) * 100 / Val(lblpurrate.Text), 2) & " (Profit Amt:." & Val(lblsalerate.Text) - Val(lblpurrate.Text) & ")"
                        lblscheme.Text = ds.Tables(0).Rows(0).Item(2) & " Dis%:" & ds.Tables(0).Rows(0).Item(3)

                    End If
                Loop
                reader.Close()
            Catch ex As Exception
                ' The reader is closed on error too, so later queries on the shared reader can
                ' still open.
                If reader IsNot Nothing Then reader.Close()
                MsgBox(ex.Message)
            End Try
        End If
        ' Focus goes back to the grid so the user can keep moving through the rows.
        DataGridView1.Select()
    End Sub
End Class
