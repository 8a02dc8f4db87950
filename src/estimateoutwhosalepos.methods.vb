Imports System.Data.OleDb
Partial Class estimateoutwhosalepos

    Sub iteminfodetals()
        Dim cb As OleDbCommandBuilder
        Dim da As OleDbDataAdapter
        If (DataGridView3.Rows.Count > 0) Then
            GroupBox7item.Show()
            Try
                lblhsncode.Text = "-"
                lblgstper.Text = "-"
                lblsalt.Text = "-"
                lblbarcode.Text = "-"
                lblperbox.Text = "-"
                lblconvpack.Text = "-"
                lblrackno.Text = "-"
                lblminqty.Text = "0"
                lblmrp.Text = "-"
                Dim ds As New DataSet
                Dim qr As String = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2,minqty,rackno,medicinework from productname where productname=?"
                da = New OleDbDataAdapter(qr, cnt)
                da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                cb = New OleDbCommandBuilder(da)
                da.Fill(ds, "productname")
                lblhsncode.Text = ds.Tables(0).Rows(0).Item(0)
                lblgstper.Text = ds.Tables(0).Rows(0).Item(1)
                lblsalt.Text = ds.Tables(0).Rows(0).Item(2)
                lblbarcode.Text = ds.Tables(0).Rows(0).Item(3)
                lblperbox.Text = ds.Tables(0).Rows(0).Item(4)
                lblconvpack.Text = ds.Tables(0).Rows(0).Item(5)
                lblminqty.Text = ds.Tables(0).Rows(0).Item(6)
                lblrackno.Text = ds.Tables(0).Rows(0).Item(7)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try
                lblpurrate.Text = "-"
                lblsalerate.Text = "-"
                lblscheme.Text = "-"
                lblprofitper.Text = "-"
                lblpurrateitem.Text = "P.Rate : " & 0
                cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If reader.Item(0) > 0 Then
                        Dim ds As New DataSet
                        Dim qr As String = "select purrate,salerate,scheme,disper,mrprate from stockentry where productname=?"
                        da = New OleDbDataAdapter(qr, cnt)
                        da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                        cb = New OleDbCommandBuilder(da)
                        da.Fill(ds, "stockentry")
                        lblpurrate.Text = ds.Tables(0).Rows(0).Item(0)
                        lblpurrateitem.Text = "P.Rate : " & ds.Tables(0).Rows(0).Item(0)
                        lblsalerate.Text = ds.Tables(0).Rows(0).Item(1)
                        lblmrp.Text = ds.Tables(0).Rows(0).Item(4)
                        lblprofitper.Text = Math.Round(((Val(lblpurrate.Text) - Val(lblsalerate.Text)) * 100) / Val(lblpurrate.Text), 2) & " (Profit Amt:." & Val(lblpurrate.Text) - Val(lblsalerate.Text) & ")"
                        lblscheme.Text = ds.Tables(0).Rows(0).Item(2) & " Dis%:" & ds.Tables(0).Rows(0).Item(3)
                    End If
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            DataGridView3.Select()
        End If
        If CheckBox3.Checked = False Then
            If (DataGridView4posgride.Rows.Count > 0) Then
                GroupBox7item.Show()
                Try
                    lblhsncode.Text = "-"
                    lblgstper.Text = "-"
                    lblsalt.Text = "-"
                    lblbarcode.Text = "-"
                    lblperbox.Text = "-"
                    lblconvpack.Text = "-"
                    lblrackno.Text = "-"
                    lblminqty.Text = "0"
                    lblmrp.Text = "-"
                    Dim ds As New DataSet
                    Dim qr As String = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2,minqty,rackno from productname where productname=?"
                    da = New OleDbDataAdapter(qr, cnt)
                    da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                    cb = New OleDbCommandBuilder(da)
                    da.Fill(ds, "productname")
                    lblhsncode.Text = ds.Tables(0).Rows(0).Item(0)
                    lblgstper.Text = ds.Tables(0).Rows(0).Item(1)
                    lblsalt.Text = ds.Tables(0).Rows(0).Item(2)
                    lblbarcode.Text = ds.Tables(0).Rows(0).Item(3)
                    lblperbox.Text = ds.Tables(0).Rows(0).Item(4)
                    lblconvpack.Text = ds.Tables(0).Rows(0).Item(5)
                    lblminqty.Text = ds.Tables(0).Rows(0).Item(6)
                    lblrackno.Text = ds.Tables(0).Rows(0).Item(7)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                Try
                    lblpurrate.Text = "-"
                    lblsalerate.Text = "-"
                    lblscheme.Text = "-"
                    lblprofitper.Text = "-"
                    lblpurrateitem.Text = "P.Rate : " & 0
                    cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If reader.Item(0) > 0 Then
                            Dim ds As New DataSet
                            Dim qr As String = "select purrate,salerate,scheme,disper,mrprate from stockentry where productname=?"
                            da = New OleDbDataAdapter(qr, cnt)
                            da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                            cb = New OleDbCommandBuilder(da)
                            da.Fill(ds, "stockentry")
                            lblpurrate.Text = ds.Tables(0).Rows(0).Item(0)
                            lblsalerate.Text = ds.Tables(0).Rows(0).Item(1)
                            lblpurrateitem.Text = "P.Rate : " & ds.Tables(0).Rows(0).Item(0)
                            lblmrp.Text = ds.Tables(0).Rows(0).Item(4)
                            lblprofitper.Text = Math.Round(((Val(lblpurrate.Text) - Val(lblsalerate.Text)) * 100) / Val(lblpurrate.Text), 2) & " (Profit Amt:." & Val(lblpurrate.Text) - Val(lblsalerate.Text) & ")"
                            lblscheme.Text = ds.Tables(0).Rows(0).Item(2) & " Dis%:" & ds.Tables(0).Rows(0).Item(3)
                        End If
                    Loop
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                DataGridView4posgride.Select()
            End If
        End If
    End Sub

End Class
