' Lets a user look up products by HSN code, name, barcode prefix or unit, and edit their HSN code,
' tax rates and pack fields in a single grid. Every handler runs OleDb commands on the shared
' connection cnt and reuses the shared cmd and reader variables. Each search closes its reader
' before issuing the next command. Searches fill the grid with a fixed column layout: serial, HSN,
' group, name, stock, stock value, sale tax, purchase tax, an UPDATE cell, pack1, pack2, pack
' quantity and barcode. The update handlers read back those same positions, so column order in the
' queries and in the updates must stay in step.
Imports System.Data.OleDb
Public Class gsthsnproduct
    ''' <summary>
    ''' Fills the unit combo with each distinct unit name and loads the sales setup flag that later
    ''' decides whether the pack2 reset in Button8 is allowed.
    ''' </summary>
    Private Sub hsnproduct_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            cmbunitname.Items.Clear()
            cmd = New OleDbCommand("select distinct unitname from productname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read()
                cmbunitname.Items.Add(reader(0))
            End While
            reader.Close()
            ' If salessetup holds several rows, the loop leaves the last one's value in the box;
            ' with none, the box keeps whatever text it had.
            cmd = New OleDbCommand("select showsaletype from salessetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read()
                txtsostwaretype.Text = reader(0)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lists every product with its stored fields; the stock and value cells are left at 0 because
    ''' no stock lookup runs here.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Me.DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select serialno,hsncode,groupname,productname,saletax,purtax,pack1,pack2,packqty,barcodeno from productname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Reader columns 4 to 9 follow two literal zeros, so stock and value land in grid
                ' cells 4 and 5, sale and purchase tax in 6 and 7, the UPDATE label in 8, and the
                ' pack and barcode fields in 9 to 12, the layout the update handlers read back.
                Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), 0, 0, reader(4), reader(5), "UPDATE", reader(6), reader(7), reader(8), reader(9))
            End While
            reader.Close()
            For i = 0 To DataGridView1.Rows.Count - 1
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' On Enter, looks the HSN code up in the product table rather than productname, so the query
    ''' fills only the first four cells, and cells 4 and 5 get per-product totals from productstock
    ''' keyed by code.
    ''' </summary>
    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                Me.DataGridView1.Rows.Clear()
                ' OleDb binds ? placeholders by position, so the names given to AddWithValue are
                ' labels only and the order of the calls is what matters.
                cmd = New OleDbCommand("select procode,hsncode,group_name,product_name from product where hsncode=?", cnt)
                cmd.Parameters.AddWithValue("@hsncode", TextBox1.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3))
                End While
                reader.Close()
                ' Runs two aggregate queries per row; each reader is closed before the next
                ' command executes on the same connection.
                For i = 0 To DataGridView1.Rows.Count - 1
                    cmd = New OleDbCommand("select sum(stock) from productstock where procode=?", cnt)
                    cmd.Parameters.AddWithValue("@procode", DataGridView1.Rows(i).Cells(0).Value)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        Me.DataGridView1.Rows(i).Cells(4).Value = reader(0)
                    End While
                    reader.Close()
                    ' Stock value is the sum of stock times sale rate over all stock rows of the
                    ' code, e.g. 10 at 5.5 plus 4 at 6 gives 79, rounded to two places.
                    cmd = New OleDbCommand("select sum(stock*salerate) from productstock where procode=?", cnt)
                    cmd.Parameters.AddWithValue("@procode", DataGridView1.Rows(i).Cells(0).Value)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        Me.DataGridView1.Rows(i).Cells(5).Value = Math.Round(reader(0), 2)
                    End While
                    reader.Close()
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Same HSN search as Button3 but keyed on TextBox1, then totals stock and stock value from
    ''' stockentry matched by product name, so products sharing a name share the totals; the value
    ''' here is not rounded.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Me.DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select serialno,hsncode,groupname,productname,saletax,purtax,pack1,pack2,packqty,barcodeno from productname where hsncode=?", cnt)
            cmd.Parameters.AddWithValue("@hsncode", TextBox1.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), 0, 0, reader(4), reader(5), "Update", reader(6), reader(7), reader(8), reader(9))
            End While
            reader.Close()
            For i = 0 To DataGridView1.Rows.Count - 1
                cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", cnt)
                ' Concatenating with an empty string turns a Nothing cell into "" so the parameter
                ' always gets a string.
                cmd.Parameters.AddWithValue("@productname", "" & DataGridView1.Rows(i).Cells(3).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    Me.DataGridView1.Rows(i).Cells(4).Value = reader(0)
                End While
                reader.Close()
                cmd = New OleDbCommand("select sum(stockvalue) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", "" & DataGridView1.Rows(i).Cells(3).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    Me.DataGridView1.Rows(i).Cells(5).Value = reader(0)
                End While
                reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Renames an HSN code on every productname row carrying the find text; the message appears
    ''' whatever the affected row count, since the ExecuteNonQuery result is not checked, and this
    ''' handler has no Try.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        cmd = New OleDbCommand("update productname set hsncode=? where hsncode=?", cnt)
        cmd.Parameters.AddWithValue("@newhsncode", txtreplacehsncode.Text)
        cmd.Parameters.AddWithValue("@oldhsncode", txtfindhsncode.Text)
        cmd.ExecuteNonQuery()
        MsgBox(" success ")
    End Sub

    ''' <summary>
    ''' Saves the current row only when the selected cell is the UPDATE column at index 8; clicks on
    ''' any other cell do nothing.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If DataGridView1.CurrentRow.Cells(8).Selected = True Then
            ' The row is matched on both serial number and name, so if the name in cell 3 has been
            ' edited, no row matches and nothing is saved.
            cmd = New OleDbCommand("update productname set hsncode=?,saletax=?,purtax=?,pack1=?,pack2=?,packqty=?,barcodeno=? where serialno=? and productname=?", cnt)
            cmd.Parameters.AddWithValue("@hsncode", "" & DataGridView1.CurrentRow.Cells(1).Value)
            cmd.Parameters.AddWithValue("@saletax", "" & DataGridView1.CurrentRow.Cells(6).Value)
            cmd.Parameters.AddWithValue("@purtax", "" & DataGridView1.CurrentRow.Cells(7).Value)
            cmd.Parameters.AddWithValue("@pack1", "" & DataGridView1.CurrentRow.Cells(9).Value)
            cmd.Parameters.AddWithValue("@pack2", "" & DataGridView1.CurrentRow.Cells(10).Value)
            ' Pack quantity and serial number go in as raw cell values, unlike the text fields
            ' wrapped in an empty string, so their parameter types follow whatever the grid holds.
            cmd.Parameters.AddWithValue("@packqty", DataGridView1.CurrentRow.Cells(11).Value)
            cmd.Parameters.AddWithValue("@barcodeno", "" & DataGridView1.CurrentRow.Cells(12).Value)
            cmd.Parameters.AddWithValue("@serialno", DataGridView1.CurrentRow.Cells(0).Value)
            cmd.Parameters.AddWithValue("@productname", "" & DataGridView1.CurrentRow.Cells(3).Value)
            cmd.ExecuteNonQuery()
            MsgBox(" Update Success Product Name:- " & DataGridView1.CurrentRow.Cells(3).Value)

        End If
    End Sub

    ''' <summary>
    ''' Runs a fresh substring search on every keystroke; an empty box becomes %% and lists every
    ''' product with a non-null name.
    ''' </summary>
    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        Try
            Me.DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select serialno,hsncode,groupname,productname,saletax,purtax,pack1,pack2,packqty,barcodeno from productname where productname like ?", cnt)
            cmd.Parameters.AddWithValue("@productname", "%" & TextBox3.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), 0, 0, reader(4), reader(5), "Update", reader(6), reader(7), reader(8), reader(9))
            End While
            reader.Close()
            For i = 0 To DataGridView1.Rows.Count - 1
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' F6 saves only the HSN code and the two tax rates of the current row, leaving the pack and
    ''' barcode fields as stored.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.F6 Then
            cmd = New OleDbCommand("update productname set hsncode=?,saletax=?,purtax=? where serialno=? and productname=?", cnt)
            cmd.Parameters.AddWithValue("@hsncode", "" & DataGridView1.CurrentRow.Cells(1).Value)
            cmd.Parameters.AddWithValue("@saletax", "" & DataGridView1.CurrentRow.Cells(6).Value)
            cmd.Parameters.AddWithValue("@purtax", "" & DataGridView1.CurrentRow.Cells(7).Value)
            cmd.Parameters.AddWithValue("@serialno", DataGridView1.CurrentRow.Cells(0).Value)
            cmd.Parameters.AddWithValue("@productname", "" & DataGridView1.CurrentRow.Cells(3).Value)
            cmd.ExecuteNonQuery()
            MsgBox(" Update Success Product Name:- " & DataGridView1.CurrentRow.Cells(3).Value)
        End If
    End Sub

    ''' <summary>
    ''' Searches by the same find box the HSN rename uses, so the user can preview the rows Button4
    ''' will change; it then fills stock totals from stockentry with the value rounded to two
    ''' decimals.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            Me.DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select serialno,hsncode,groupname,productname,saletax,purtax,pack1,pack2,packqty,barcodeno from productname where hsncode=?", cnt)
            cmd.Parameters.AddWithValue("@hsncode", txtfindhsncode.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), 0, 0, reader(4), reader(5), "UPDATE", reader(6), reader(7), reader(8), reader(9))
            End While
            reader.Close()
            For i = 0 To DataGridView1.Rows.Count - 1
                cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", "" & DataGridView1.Rows(i).Cells(3).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    Me.DataGridView1.Rows(i).Cells(4).Value = reader(0)
                End While
                reader.Close()
                cmd = New OleDbCommand("select sum(stockvalue) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", "" & DataGridView1.Rows(i).Cells(3).Value)
                reader = cmd.ExecuteReader
                While reader.Read
                    Me.DataGridView1.Rows(i).Cells(5).Value = Math.Round(reader(0), 2)
                End While
                reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Pulls each distinct product name and GST rate pair from purchaseentrydetail into cells 3 and
    ''' 7, then, if the user confirms, sets both purchase and sale tax of each named product to that
    ''' rate.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try
            Me.DataGridView1.Rows.Clear()
            ' The literal zeros pad the select so gstper is reader column 5 and lands in grid cell
            ' 7, the cell the update loop reads.
            cmd = New OleDbCommand("select distinct 0,0,0,productname,0,gstper from purchaseentrydetail", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), 0, 0, reader(4), reader(5), "UPDATE")
            End While
            reader.Close()
            If MsgBox("Do You Want Update item Gst% To purchase Gst%", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                ' Rows are applied in reader order, so a product bought at both 12 and 18 percent
                ' gets two rows and ends with whichever rate came last.
                For i = 0 To DataGridView1.Rows.Count - 1
                    cmd = New OleDbCommand("update productname set purtax=?,saletax=? where productname=?", cnt)
                    cmd.Parameters.AddWithValue("@purtax", DataGridView1.Rows(i).Cells(7).Value)
                    cmd.Parameters.AddWithValue("@saletax", DataGridView1.Rows(i).Cells(7).Value)
                    cmd.Parameters.AddWithValue("@productname", "" & DataGridView1.Rows(i).Cells(3).Value)
                    cmd.ExecuteNonQuery()
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Works like Button5 but reads the rates from purchaseentrydetailest.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            Me.DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select distinct 0,0,0,productname,0,gstper from purchaseentrydetailest", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), 0, 0, reader(4), reader(5), "UPDATE")
            End While
            reader.Close()
            If MsgBox("Do You Want Update item Gst% To purchase Gst%", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                For i = 0 To DataGridView1.Rows.Count - 1
                    cmd = New OleDbCommand("update productname set purtax=?,saletax=? where productname=?", cnt)
                    cmd.Parameters.AddWithValue("@purtax", DataGridView1.Rows(i).Cells(7).Value)
                    cmd.Parameters.AddWithValue("@saletax", DataGridView1.Rows(i).Cells(7).Value)
                    cmd.Parameters.AddWithValue("@productname", "" & DataGridView1.Rows(i).Cells(3).Value)
                    cmd.ExecuteNonQuery()
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists products whose unit name equals the combo text; the stock cells stay at 0.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Try
            Me.DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select serialno,hsncode,groupname,productname,saletax,purtax,pack1,pack2,packqty,barcodeno from productname where unitname=?", cnt)
            cmd.Parameters.AddWithValue("@unitname", cmbunitname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), 0, 0, reader(4), reader(5), "UPDATE", reader(6), reader(7), reader(8), reader(9))
            End While
            reader.Close()
            For i = 0 To DataGridView1.Rows.Count - 1
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets pack2 to 1 for every product named in the grid, whichever search filled it; the update
    ''' is refused when the setup flag is "R".
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If txtsostwaretype.Text <> "R" Then
            For i = 0 To DataGridView1.Rows.Count - 1
                ' Matching by name updates every productname row with that name, including rows
                ' not shown in the grid.
                cmd = New OleDbCommand("update productname set pack2=" & "1" & " where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", "" & DataGridView1.Rows(i).Cells(3).Value)
                cmd.ExecuteNonQuery()
            Next
            MsgBox(" Update Success Product Name:- ")
        Else
            MsgBox("<-- Please Software Type Whosale (w) -->")
        End If
    End Sub

    ''' <summary>
    ''' KeyPress fires before the typed character reaches Text, so the prefix search uses the
    ''' earlier text: typing 5 after 89 searches 89%, and the first key searches an empty prefix,
    ''' listing every product with a barcode.
    ''' </summary>
    Private Sub TextBox2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox2.KeyPress
        Try
            Me.DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select serialno,hsncode,groupname,productname,saletax,purtax,pack1,pack2,packqty,barcodeno from productname where barcodeno like ?", cnt)
            cmd.Parameters.AddWithValue("@barcodeno", TextBox2.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3), 0, 0, reader(4), reader(5), "UPDATE", reader(6), reader(7), reader(8), reader(9))
            End While
            reader.Close()
            For i = 0 To DataGridView1.Rows.Count - 1
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged

    End Sub
End Class
