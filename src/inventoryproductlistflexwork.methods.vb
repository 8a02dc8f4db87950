Imports System.Data.OleDb
Partial Class inventoryproductlistflexwork

    Sub iteminfodetals()
        If DataGridView1.Rows.Count > 0 Then
            Try
                lblhsncode.Text = "-"
                lblgstper.Text = "0"
                lblsalt.Text = "-"
                lblbarcode.Text = "0"
                lblperbox.Text = "0"
                lblconvpack.Text = "0"
                lblrackno.Text = "0"
                Dim ds As New DataSet
                Dim sqlds As String
                sqlds = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2,rackno from productname where productname=?"
                Dim odp As New OleDbDataAdapter(sqlds, cnt)
                odp.SelectCommand.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value & "")
                Dim ocmd As New OleDbCommandBuilder(odp)
                odp.Fill(ds, "productname")
                lblhsncode.Text = ds.Tables(0).Rows(0).Item(0)
                lblgstper.Text = ds.Tables(0).Rows(0).Item(1)
                lblsalt.Text = ds.Tables(0).Rows(0).Item(2)
                lblbarcode.Text = ds.Tables(0).Rows(0).Item(3)
                lblperbox.Text = ds.Tables(0).Rows(0).Item(4)
                lblconvpack.Text = ds.Tables(0).Rows(0).Item(5)
                lblrackno.Text = ds.Tables(0).Rows(0).Item(6)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                lblpurrate.Text = "-"
                lblsalerate.Text = "-"
                lblscheme.Text = "-"
                lblprofitper.Text = "-"
                cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value & "")
                reader = cmd.ExecuteReader
                While reader.Read
                    If reader(0) > 0 Then
                        Dim ds1 As New DataSet
                        Dim sqlds1 As String
                        sqlds1 = "select purrate,salerate,scheme,disper from stockentry where productname=?"
                        Dim odp1 As New OleDbDataAdapter(sqlds1, cnt)
                        odp1.SelectCommand.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value & "")
                        Dim ocmd1 As New OleDbCommandBuilder(odp1)
                        odp1.Fill(ds1, "stockentry")
                        lblpurrate.Text = ds1.Tables(0).Rows(0).Item(0)
                        lblsalerate.Text = ds1.Tables(0).Rows(0).Item(1)
                        lblprofitper.Text = Math.Round(Val(Val(lblpurrate.Text) - Val(lblsalerate.Text)) * 100 / Val(lblpurrate.Text), 2) & " (Profit Amt:." & Val(lblpurrate.Text) - Val(lblsalerate.Text) & ")"
                        lblscheme.Text = ds1.Tables(0).Rows(0).Item(2) & " Dis%:" & ds1.Tables(0).Rows(0).Item(3)
                    End If
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
        DataGridView1.Select()
    End Sub

    Sub fifobatchnoshow()
        cmd = New OleDbCommand("select st.totalstock,st.batchno,st.mrprate,st.salerate,p.saletax from stockentry st,productname p where st.productname=p.productname and st.productname=? and totalstock<>0", cnt)
        cmd.Parameters.AddWithValue("?", saleentrywho.txtproductname.Text)
        reader = cmd.ExecuteReader
        While reader.Read
            saleentrywho.txtbatchstock.Text = reader(0)
            saleentrywho.txtbatchno.Text = reader(1)
            saleentrywho.txtmrp.Text = reader(2)
            saleentrywho.txtsalerate.Text = reader(3)
            saleentrywho.txttax.Text = reader(4)
        End While
        reader.Close()
    End Sub

    Public Sub casesprintbatchwho() 'to bind case as entrerqty/caqty
        If showstocktype = 0 Then
            For i As Integer = 0 To saleentrywho.DataGridView1ALLNOBATCH.Rows.Count - 1
                saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(9).Value
            Next
        Else
            Try
                Dim qtyformat As String = ""
                Dim multiplier As Integer
                Dim remain As Integer
                For i As Integer = 0 To saleentrywho.DataGridView1ALLNOBATCH.Rows.Count - 1
                    connection.cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", "" & saleentrywho.txtproductname.Text)
                    connection.reader = connection.cmd.ExecuteReader
                    Do While connection.reader.Read
                        If IsDBNull(connection.reader(0)) Then
                            If saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then
                                saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""
                            Else
                                saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                            End If
                        Else
                            If connection.reader(0) = 0 Then
                                If saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(1).Value = "" Then
                                    saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = ""
                                Else
                                    saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = 0
                                End If
                            Else
                                qtyformat = ""
                                multiplier = 0
                                remain = 0
                                For qtfi As Double = 0 To (Val(saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(9).Value) - 1)
                                    remain = remain + 1
                                    If remain = connection.reader(1) Then
                                        multiplier = multiplier + 1
                                        remain = 0
                                    End If
                                Next
                                qtyformat = multiplier & " - " & remain
                                saleentrywho.DataGridView1ALLNOBATCH.Rows(i).Cells(0).Value = qtyformat
                            End If
                        End If
                    Loop
                    connection.reader.Close()
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

End Class
