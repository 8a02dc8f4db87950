' Shows stock details for the product selected in the item list grid, and lets keys on the grids
' drive related forms. A cell click colours the stock column, loads that product's batches into
' DataGridView2 by serial number, then calls iteminfodetals. iteminfodetals fills the detail
' labels from the productname table and from the first matching stockentry row. Key handlers on
' the item list close the form, open the history or product entry forms, load a product for
' update, or delete a product that has no stock rows. Every query runs on the shared connection
' cnt and reuses the shared cmd and reader, so readers are closed before later queries.
Imports System.Data.OleDb
Partial Public Class stockreportretail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on any click in the item list, not only content clicks. When cmbcolourstock shows "Y",
    ''' column 5 of every row is recoloured first: values Val reads as non-zero turn pale green,
    ''' while zero, blank or non-numeric text turns red.
    ''' </summary>
    Private Sub DataGridView1ALLNOBATCH_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1itemlist.CellClick
        If cmbcolourstock.Text = "Y" Then
            For r As Integer = 0 To DataGridView1itemlist.Rows.Count - 1
                If Val(DataGridView1itemlist.Rows(r).Cells(5).Value) <> 0 Then
                    DataGridView1itemlist.Rows(r).Cells(5).Style.BackColor = Color.PaleGreen
                Else
                    DataGridView1itemlist.Rows(r).Cells(5).Style.BackColor = Color.Red
                End If
            Next

        End If

        ' Label33 keeps the clicked product's name, and the F5 handler of DataGridView2 later
        ' copies it into each batch row it sends.
        Label33.Text = DataGridView1itemlist.CurrentRow.Cells(1).Value
        DataGridView2.Rows.Clear()
        ' The serial number from column 0 goes through Val, so the SQL text always gets a number,
        ' and blank text becomes serialno = 0. DataGridView2 columns are filled in this select
        ' order.
        cmd = New OleDbCommand("select totalstock,batchno,mrprate,salerate,purrate,expirydate from stockentry where serialno = " & Val(DataGridView1itemlist.CurrentRow.Cells(0).Value) & "", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView2.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5))
        End While
        ' Closing the reader here frees the connection before iteminfodetals runs its own queries.
        reader.Close()

        ' The batch grid is hidden when the product has no stockentry rows.
        If DataGridView2.Rows.Count > 0 Then
            DataGridView2.Show()
        Else
            DataGridView2.Hide()
        End If

        iteminfodetals()

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1itemlist.CellContentClick

    End Sub
    ''' <summary>
    ''' Fills the detail labels for the item list's current row in two independent Try blocks, so a
    ''' failed product lookup still lets the rate lookup run. Both lookups match on the product name
    ''' in column 1, passed as a parameter.
    ''' </summary>
    Sub iteminfodetals()
        If DataGridView1itemlist.Rows.Count > 0 Then
            Try
                ' Placeholders are set first. If the lookup finds no row (Rows(0) throws) or hits
                ' a null column, labels not yet assigned show "-" instead of the previous
                ' product's values, while labels assigned before the failure keep their new text.
                lblhsncode.Text = "-"
                lblgstper.Text = "-"
                lblsalt.Text = "-"
                lblbarcode.Text = "-"
                lblperbox.Text = "-"
                lblconvpack.Text = "-"
                lblrackno.Text = "-"
                lblminqty.Text = "0"
                lblmrp.Text = "-"
                Dim dt As New DataSet
                Dim str As String = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2,minqty,rackno from productname where productname=?"
                Dim da As New OleDbDataAdapter(str, cnt)
                da.SelectCommand.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(1).Value))
                Dim cb As New OleDbCommandBuilder(da)
                da.Fill(dt, "productname")
                ' Columns are read by position in the select order: hsncode, saletax,
                ' compositionname, barcodeno, packqty, pack2, minqty, rackno. lblmrp is filled by
                ' the second block.
                lblhsncode.Text = dt.Tables(0).Rows(0).Item(0)
                lblgstper.Text = dt.Tables(0).Rows(0).Item(1)
                lblsalt.Text = dt.Tables(0).Rows(0).Item(2)
                lblbarcode.Text = dt.Tables(0).Rows(0).Item(3)
                lblperbox.Text = dt.Tables(0).Rows(0).Item(4)
                lblconvpack.Text = dt.Tables(0).Rows(0).Item(5)
                lblminqty.Text = dt.Tables(0).Rows(0).Item(6)
                lblrackno.Text = dt.Tables(0).Rows(0).Item(7)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try


                lblpurrate.Text = "-"
                lblsalerate.Text = "-"
                lblscheme.Text = "-"
                lblprofitper.Text = "-"
                ' The count decides whether stockentry has any row for this product, and the loop
                ' body runs once for the single count row.
                cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(1).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    If reader.Item(0) > 0 Then
                        Dim dt As New DataSet
                        Dim str As String = "select purrate,salerate,scheme,disper,mrprate from stockentry where productname=?"
                        Dim da As New OleDbDataAdapter(str, cnt)
                        da.SelectCommand.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(1).Value))
                        Dim cb As New OleDbCommandBuilder(da)
                        ' With no ORDER BY, whichever row comes back first supplies the rates, and
                        ' other batches are not shown.
                        da.Fill(dt, "stockentry")
                        lblpurrate.Text = dt.Tables(0).Rows(0).Item(0)
                        lblsalerate.Text = dt.Tables(0).Rows(0).Item(1)
                        lblmrp.Text = dt.Tables(0).Rows(0).Item(4)
                        ' The percentage is (purchase − sale) × 100 / purchase, rounded to 2
                        ' places and followed by the plain difference. For example, purchase 80
                        ' and sale 100 give "-25 (Profit Amt:.-20)". Val works in Double, so a
                        ' purchase rate of 0 gives a non-finite value, not an exception.
                        lblprofitper.Text = Math.Round(Val(Val(lblpurrate.Text) - Val(lblsalerate.Text)) * 100 / Val(lblpurrate.Text), 2) & " (Profit Amt:." & Val(lblpurrate.Text) - Val(lblsalerate.Text) & ")"
                        lblscheme.Text = dt.Tables(0).Rows(0).Item(2) & " Dis%:" & dt.Tables(0).Rows(0).Item(3)
                    End If
                End While
                reader.Close()


            Catch ex As Exception
                ' An error inside the loop can leave the reader open, so it is closed before the
                ' message appears.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
        End If
        ' Focus returns to the item list so its key handlers keep working after a click.
        DataGridView1itemlist.Select()
    End Sub

    ''' <summary>
    ''' Escape closes the form. Shift shows GroupBox2 and refreshes the details. F2 opens product
    ''' history for the current product, with the start date copied from accountwork. F3 opens a
    ''' blank productnameentry form, F4 loads it for update, and Delete removes the product.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1itemlist.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        If e.KeyCode = Keys.ShiftKey Then
            GroupBox2.Show()
            iteminfodetals()
        End If
        If e.KeyCode = Keys.F2 Then
            Me.AddOwnedForm(producthistory)
            producthistory.Show()
            producthistory.txtname.Text = DataGridView1itemlist.CurrentRow.Cells(1).Value
            producthistory.DATETIMEPIKERreg.Text = accountwork.DateTimePicker1start.Text
        End If
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
        End If
        If e.KeyCode = Keys.F4 Then
            If MsgBox("DO YOU WANT TO PRODUCT UPDATE -------->", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    Me.AddOwnedForm(productnameentry)
                    productnameentry.Show()
                    productnameentry.Button1.Show()
                    productnameentry.Button3.Show()
                    productnameentry.Button7.Hide()
                    ' select * is read by column position 0 to 14, so this field mapping depends
                    ' on the column order of the productname table.
                    Dim dt As New DataSet
                    Dim str As String = "select * from productname where productname=?"
                    Dim da As New OleDbDataAdapter(str, cnt)
                    da.SelectCommand.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(1).Value))
                    Dim cb As New OleDbCommandBuilder(da)
                    da.Fill(dt, "productname")
                    productnameentry.txtserialno.Text = dt.Tables(0).Rows(0).Item(0)
                    productnameentry.cmbgroup.Text = dt.Tables(0).Rows(0).Item(1)
                    productnameentry.cmbproductname.Text = dt.Tables(0).Rows(0).Item(2)
                    productnameentry.txtproductnamedit.Text = dt.Tables(0).Rows(0).Item(2)

                    productnameentry.txtcompanyname.Text = dt.Tables(0).Rows(0).Item(3)
                    productnameentry.txtmfg.Text = dt.Tables(0).Rows(0).Item(4)
                    productnameentry.cmbunit.Text = dt.Tables(0).Rows(0).Item(5)
                    productnameentry.txtpack1.Text = dt.Tables(0).Rows(0).Item(6)
                    productnameentry.txtpack2loose.Text = dt.Tables(0).Rows(0).Item(7)
                    ' txtoldpack gets the same column 7 value as txtpack2loose, which keeps a copy
                    ' of the pack value as it was loaded.
                    productnameentry.txtoldpack.Text = dt.Tables(0).Rows(0).Item(7)
                    productnameentry.txthsncode.Text = dt.Tables(0).Rows(0).Item(8)
                    productnameentry.cmbpurtax.Text = dt.Tables(0).Rows(0).Item(9)
                    productnameentry.cmbsaletax.Text = dt.Tables(0).Rows(0).Item(10)
                    productnameentry.cmbmedicine.Text = dt.Tables(0).Rows(0).Item(11)
                    productnameentry.cmbdays.Text = dt.Tables(0).Rows(0).Item(12)
                    productnameentry.cmbtime.Text = dt.Tables(0).Rows(0).Item(13)
                    productnameentry.cnbdose.Text = dt.Tables(0).Rows(0).Item(14)

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' This block runs even if the product load failed, and the batch query then uses
                ' whatever text txtproductnamedit already holds.
                Try
                    productnameentry.CheckBox3.Checked = True
                    productnameentry.GroupBox4.Show()
                    productnameentry.DataGridView1opening.Rows.Clear()
                    ' Opening stock rows fill DataGridView1opening in this select order.
                    cmd = New OleDbCommand("select batchno,oppqty,opploose,mrprate,salerate,traderate,purrate,expirydate from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("@productname", productnameentry.txtproductnamedit.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        productnameentry.DataGridView1opening.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))
                    End While
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            ' The label is set whenever F4 is pressed, whether or not the update was confirmed.
            productnameentry.lblproductutentrytype.Text = "PRODUCT.UPDATE"
        End If
        If e.KeyCode = Keys.Delete Then
            ' Deletion is refused while any stockentry row carries this product name. The first
            ' matching row exits the handler before any confirmation is asked.
            cmd = New OleDbCommand("select productname from stockentry where productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(1).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                If reader.Item(0) = DataGridView1itemlist.CurrentRow.Cells(1).Value Then
                    MsgBox(" <- SORRY NO ITEM DELETE PLEASE 1ST DELETE STOCK. ->")
                    Exit Sub
                End If
            End While
            If MsgBox("DO YOU WANT TO ITEM DELETE -------->", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                cmd = New OleDbCommand("delete from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1itemlist.CurrentRow.Cells(1).Value))
                cmd.ExecuteNonQuery()
                ' The grid row is removed only after the delete command has run, so the list
                ' matches the table.
                DataGridView1itemlist.Rows.Remove(DataGridView1itemlist.CurrentRow)
            End If
        End If

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    ''' <summary>
    ''' Escape hands focus back to the item list.
    ''' </summary>
    Private Sub DataGridView2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2.KeyDown
        If e.KeyCode = Keys.Escape Then
            DataGridView1itemlist.Select()
        End If
        ' F5 sends each batch row to productbatchwiseverify as the product name from Label33, the
        ' batch number from column 1, and 0. Rows are appended without clearing its grid, so
        ' pressing F5 twice adds every batch twice.
        If e.KeyCode = Keys.F5 Then
            Me.AddOwnedForm(productbatchwiseverify)
            productbatchwiseverify.Show()
            For r As Integer = 0 To DataGridView2.Rows.Count - 1
                productbatchwiseverify.DataGridView1.Rows.Add(Label33.Text, DataGridView2.Rows(r).Cells(1).Value, 0)
            Next


        End If
    End Sub


    ''' <summary>
    ''' Closes the form, the same as Escape on the item list.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub


    Private Sub stockreportshort_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus

    End Sub
End Class
