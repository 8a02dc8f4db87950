''' <summary>
''' Recomputes loose quantities and tax figures for sale entry lines, then writes them back. Button1
''' and Button6 load lines from saleentrydetail or saleentrydetailest into the grid. They then look
''' up each product's saletax and pack2 to fill the tax, net amount, loose quantity and net rate
''' columns. Button5 and Button2 write the loose quantity back to the matching table, and Button7
''' writes tax rate, tax amount and net amount to saleentrydetail, so a load must run first. All
''' handlers share cmd, reader and the cnt connection, and rows are matched on product name, batch
''' number and entry number.
''' </summary>
Public Class retailstockpackandamterror

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DataGridView1.Rows.Clear()
        Dim i As Integer
        cmd = New OleDb.OleDbCommand("select productname,batchno,saleqty,salefree,amount,totaldis,onamt,entryno from saleentrydetail ", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            ' Cells 0 to 6 take the query columns and cells 7 to 12 start at zero until the
            ' product lookup fills them. Cell 13 keeps entryno as the third key the update
            ' handlers match on.
            DataGridView1.Rows.Add((reader(0)), (reader(1)), (reader(2)), (reader(3)), (reader(4)), (reader(5)), (reader(6)), 0, 0, 0, 0, 0, 0, (reader(7)))
        Loop
        ' The reader is closed before the per-row lookups so the shared cmd and connection can run
        ' a new query.
        reader.Close()

        For i = 0 To DataGridView1.Rows.Count - 1
            cmd = New OleDb.OleDbCommand("select saletax,pack2 from productname where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            ' With no matching product row, cells 7 to 12 stay 0; with several matches, the last
            ' one read wins.
            Do While reader.Read
                ' Example: onamt 1000 with saletax 12 gives tax 120 in cell 10 and net 1120 in
                ' cell 12.
                DataGridView1.Rows(i).Cells(7).Value = (reader(0))
                'tax amt
                DataGridView1.Rows(i).Cells(10).Value = (Val(DataGridView1.Rows(i).Cells(6).Value) * Val(DataGridView1.Rows(i).Cells(7).Value)) / 100

                'tota; amtwith tax
                DataGridView1.Rows(i).Cells(12).Value = (Val(DataGridView1.Rows(i).Cells(6).Value) + Val(DataGridView1.Rows(i).Cells(10).Value))

                DataGridView1.Rows(i).Cells(8).Value = (reader(1))

                ' Loose quantity is packs times pack size plus free units: saleqty 5, pack2 10 and
                ' salefree 2 give 52, so the net rate below is 1120 / 52, about 21.54.
                DataGridView1.Rows(i).Cells(9).Value = Val(Val(DataGridView1.Rows(i).Cells(2).Value) * (reader(1))) + DataGridView1.Rows(i).Cells(3).Value

                ' The net rate is the net amount per loose unit, so it is taken from cell 9 as just
                ' computed. Val yields Double, so a zero divisor gives Infinity or NaN rather than an
                ' exception.
                DataGridView1.Rows(i).Cells(11).Value = (Val(DataGridView1.Rows(i).Cells(12).Value)) / (Val(DataGridView1.Rows(i).Cells(9).Value))
            Loop
            reader.Close()
        Next

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            Dim i As Integer
            For i = 0 To DataGridView1.Rows.Count - 1
                ' Each grid row updates every table row sharing its product, batch and entry
                ' number, setting totalloose from cell 9.
                cmd = New OleDb.OleDbCommand("update saleentrydetail set totalloose=" & "" & Val(DataGridView1.Rows(i).Cells(9).Value) & " where productname=? and batchno=? and entryno=?", cnt)
                ' OleDb parameters bind by position, so these three must stay in the order of the
                ' ? marks: product name, batch number, then entryno from cell 13.
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(13).Value)
                cmd.ExecuteNonQuery()
            Next
            ' Shown only after every row succeeds; an exception stops the loop at that row, and
            ' rows already updated are not rolled back here.
            MsgBox("Loose qty Success")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        DataGridView1.Rows.Clear()
        Dim i As Integer
        ' Same load and calculation as Button1, but reading saleentrydetailest.
        cmd = New OleDb.OleDbCommand("select productname,batchno,saleqty,salefree,amount,totaldis,onamt,entryno from saleentrydetailest ", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read
            DataGridView1.Rows.Add((reader(0)), (reader(1)), (reader(2)), (reader(3)), (reader(4)), (reader(5)), (reader(6)), 0, 0, 0, 0, 0, 0, (reader(7)))
        Loop
        reader.Close()

        For i = 0 To DataGridView1.Rows.Count - 1
            cmd = New OleDb.OleDbCommand("select saletax,pack2 from productname where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1.Rows(i).Cells(7).Value = (reader(0))
                'tax amt
                DataGridView1.Rows(i).Cells(10).Value = (Val(DataGridView1.Rows(i).Cells(6).Value) * Val(DataGridView1.Rows(i).Cells(7).Value)) / 100

                'tota; amtwith tax
                DataGridView1.Rows(i).Cells(12).Value = (Val(DataGridView1.Rows(i).Cells(6).Value) + Val(DataGridView1.Rows(i).Cells(10).Value))

                DataGridView1.Rows(i).Cells(8).Value = (reader(1))

                DataGridView1.Rows(i).Cells(9).Value = Val(Val(DataGridView1.Rows(i).Cells(2).Value) * (reader(1))) + DataGridView1.Rows(i).Cells(3).Value

                DataGridView1.Rows(i).Cells(11).Value = (Val(DataGridView1.Rows(i).Cells(12).Value)) / (Val(DataGridView1.Rows(i).Cells(9).Value))
            Loop
            reader.Close()
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Dim i As Integer
            For i = 0 To DataGridView1.Rows.Count - 1
                ' Writes to saleentrydetailest, so it pairs with a grid loaded by Button6.
                cmd = New OleDb.OleDbCommand("update saleentrydetailest set totalloose=" & "" & Val(DataGridView1.Rows(i).Cells(9).Value) & " where productname=? and batchno=? and entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(13).Value)
                cmd.ExecuteNonQuery()
            Next
            MsgBox("Loose qty Success")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            Dim i As Integer
            For i = 0 To DataGridView1.Rows.Count - 1
                ' Always targets saleentrydetail, storing cells 7, 10 and 12 as gstper, gstamt and
                ' netamt with the same three keys as the loose updates.
                cmd = New OleDb.OleDbCommand("update saleentrydetail set gstper=" & "" & Val(DataGridView1.Rows(i).Cells(7).Value) & "" & ",gstamt=" & "" & Val(DataGridView1.Rows(i).Cells(10).Value) & "" & ",netamt=" & "" & Val(DataGridView1.Rows(i).Cells(12).Value) & "" & " where productname=? and batchno=? and entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(1).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(13).Value)
                cmd.ExecuteNonQuery()
            Next
            MsgBox("Loose Tax+Net Success")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
