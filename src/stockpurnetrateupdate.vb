' Loads products into the grid DataGridView1ALLNOBATCH, works out net purchase rates, and writes
' them back to stockentry or saleentrydetail. Button1 or Button6 fills the grid and reveals
' Button2 and Button3, which save one grid column per row into stockentry. Button7 saves column 8
' instead. Button5 loads and saves in one click, for sale lines whose net rate is zero. Button4
' works on product alone. Every handler uses the shared cmd, reader and connection cnt, and each
' reader is closed before any update loop runs on cnt.
Imports System.Data.OleDb
Public Class stockpurnetrateupdate
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Cleared first so that clicking again replaces the rows rather than adding to them.
        DataGridView1ALLNOBATCH.Rows.Clear()
        ' Grid columns come out as 0 serial, 1 name, 2 batch, 3 MRP, 4 sale rate, 5 sale tax, 6
        ' purchase rate, 7 purchase tax, 8 stored net rate, with one row per stockentry row whose
        ' serialno matches a productname row.
        cmd = New OleDbCommand("select p.serialno,pt.productname,p.batchno,p.mrprate,p.salerate,pt.saletax,p.purrate,pt.purtax,p.netpurrate from productname pt,stockentry p where p.serialno=pt.serialno", cnt)
        reader = cmd.ExecuteReader()
        While reader.Read = True
            DataGridView1ALLNOBATCH.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), 0, 0)
        End While
        reader.Close()
        For J = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1
            ' Turns the purchase tax label into a bare percent so Val can read it. Val reads text
            ' that starts with a letter as 0, so any other label gives a tax of 0.
            If DataGridView1ALLNOBATCH.Rows(J).Cells(7).Value = "GST0%" Then DataGridView1ALLNOBATCH.Rows(J).Cells(7).Value = "0"
            If DataGridView1ALLNOBATCH.Rows(J).Cells(7).Value = "GST5%" Then DataGridView1ALLNOBATCH.Rows(J).Cells(7).Value = "5"
            If DataGridView1ALLNOBATCH.Rows(J).Cells(7).Value = "GST12%" Then DataGridView1ALLNOBATCH.Rows(J).Cells(7).Value = "12"
            If DataGridView1ALLNOBATCH.Rows(J).Cells(7).Value = "GST18%" Then DataGridView1ALLNOBATCH.Rows(J).Cells(7).Value = "18"
            If DataGridView1ALLNOBATCH.Rows(J).Cells(7).Value = "GST28%" Then DataGridView1ALLNOBATCH.Rows(J).Cells(7).Value = "28"

            ' Purchase side: purchase rate 100 with tax 12 gives 12 in cell 9 and 112 in cell 10.
            DataGridView1ALLNOBATCH.Rows(J).Cells(9).Value = Val(DataGridView1ALLNOBATCH.Rows(J).Cells(6).Value) * Val(DataGridView1ALLNOBATCH.Rows(J).Cells(7).Value) / 100
            DataGridView1ALLNOBATCH.Rows(J).Cells(10).Value = Math.Round(Val(DataGridView1ALLNOBATCH.Rows(J).Cells(6).Value) + Val(DataGridView1ALLNOBATCH.Rows(J).Cells(9).Value), 2)

            ' Sale side: column 5 is not passed through the mapping above, so Val reads it as
            ' stored. A sale rate of 50 at 5 gives 2.5 in cell 11 and 52.5 in cell 12.
            DataGridView1ALLNOBATCH.Rows(J).Cells(11).Value = Val(DataGridView1ALLNOBATCH.Rows(J).Cells(4).Value) * Val(DataGridView1ALLNOBATCH.Rows(J).Cells(5).Value) / 100
            DataGridView1ALLNOBATCH.Rows(J).Cells(12).Value = Math.Round(Val(DataGridView1ALLNOBATCH.Rows(J).Cells(4).Value) + Val(DataGridView1ALLNOBATCH.Rows(J).Cells(11).Value), 2)
        Next
        ' The save buttons appear only after the grid is loaded, since Load hides them.
        Button3.Show()
        Button2.Show()
        DataGridView1ALLNOBATCH.Select()
    End Sub

    Private Sub stockpurnetrateupdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button2.Hide()
        Button3.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        For k = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1
            ' OleDb binds ? by position, so the AddWithValue calls must stay in this order,
            ' whatever their names. Rows are matched by batch and product name, not serial, so
            ' every stockentry row with that pair gets the value.
            cmd = New OleDbCommand("update stockentry set netpurrate=? where batchno=? and productname=?", cnt)
            cmd.Parameters.AddWithValue("@netpurrate", DataGridView1ALLNOBATCH.Rows(k).Cells(10).Value)
            ' Appending "" turns an empty cell (Nothing) into an empty string before binding.
            cmd.Parameters.AddWithValue("@batchno", DataGridView1ALLNOBATCH.Rows(k).Cells(2).Value & "")
            cmd.Parameters.AddWithValue("@productname", DataGridView1ALLNOBATCH.Rows(k).Cells(1).Value & "")
            cmd.ExecuteNonQuery()
        Next
        MsgBox("SUCCESS")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        For k = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1
            cmd = New OleDbCommand("update stockentry set netpurrate=? where batchno=? and productname=?", cnt)
            ' Same as Button2, but stores the sale rate plus sale tax from column 12.
            cmd.Parameters.AddWithValue("@netpurrate", DataGridView1ALLNOBATCH.Rows(k).Cells(12).Value)
            cmd.Parameters.AddWithValue("@batchno", DataGridView1ALLNOBATCH.Rows(k).Cells(2).Value & "")
            cmd.Parameters.AddWithValue("@productname", DataGridView1ALLNOBATCH.Rows(k).Cells(1).Value & "")
            cmd.ExecuteNonQuery()
        Next
        MsgBox("SUCCESS")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Runs on the whole product table without using the grid: every pack value of 0 becomes 1.
        cmd = New OleDbCommand("update product set pack2=" & 1 & " where pack2=" & 0 & "", cnt)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("update product set pack1=" & 1 & " where pack1=" & 0 & "", cnt)
        cmd.ExecuteNonQuery()
        MsgBox("SUCCESS PACK AUTO 1")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        DataGridView1ALLNOBATCH.Rows.Clear()
        ' Picks sale lines whose netpurrate is still 0, takes the purchase rate from productstock
        ' by procode, and works out the tax amount in SQL.
        cmd = New OleDbCommand("select p.procode,p.product,p.batch,p.mrp,p.salerate,p.taxper,ps.purrate,0,0,ps.purrate*p.taxper/100,P.billno,P.qty from saleentrydetail p,productstock ps where ps.procode=p.procode and p.netpurrate=0", cnt)
        reader = cmd.ExecuteReader()
        While reader.Read = True
            ' Cell 10 is purchase rate plus tax, and cell 12 is that times qty. For rate 80 at 5%,
            ' tax 4 gives 84, and qty 3 gives 252. Cell 13 is billno and cell 14 is qty.
            DataGridView1ALLNOBATCH.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(6) + reader(9), 0, Val(reader(6) + reader(9)) * reader(11), reader(10), reader(11))
        End While
        reader.Close()
        For K = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1
            ' billno is part of the key so that the same product and batch on different bills are
            ' updated separately.
            cmd = New OleDbCommand("update saleentrydetail set netpurrate=?,netpuramt=? where batch=? and procode=? and billno=?", cnt)
            cmd.Parameters.AddWithValue("@netpurrate", DataGridView1ALLNOBATCH.Rows(K).Cells(10).Value)
            cmd.Parameters.AddWithValue("@netpuramt", DataGridView1ALLNOBATCH.Rows(K).Cells(12).Value)
            cmd.Parameters.AddWithValue("@batch", DataGridView1ALLNOBATCH.Rows(K).Cells(2).Value & "")
            cmd.Parameters.AddWithValue("@procode", DataGridView1ALLNOBATCH.Rows(K).Cells(0).Value)
            cmd.Parameters.AddWithValue("@billno", DataGridView1ALLNOBATCH.Rows(K).Cells(13).Value & "")
            cmd.ExecuteNonQuery()
        Next
        MsgBox("SUCCESS")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        DataGridView1ALLNOBATCH.Rows.Clear()
        ' Purchase lines load with netrate in column 8, while cells 9 and 10 are set to 0 and no
        ' tax is worked out.
        cmd = New OleDbCommand("select p.procode,p.productname,p.batchno,p.mrprate,p.salerate,0,p.purrate,0,p.netrate from purchaseentrydetail p", cnt)
        reader = cmd.ExecuteReader()
        While reader.Read = True
            DataGridView1ALLNOBATCH.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), 0, 0)
        End While
        reader.Close()
        Button3.Show()
        Button2.Show()
        DataGridView1ALLNOBATCH.Select()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        For k = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1
            cmd = New OleDbCommand("update stockentry set netpurrate=? where batchno=? and productname=?", cnt)
            ' Writes column 8 unchanged: netrate after a Button6 load, or the stored netpurrate
            ' after a Button1 load.
            cmd.Parameters.AddWithValue("@netpurrate", DataGridView1ALLNOBATCH.Rows(k).Cells(8).Value)
            cmd.Parameters.AddWithValue("@batchno", DataGridView1ALLNOBATCH.Rows(k).Cells(2).Value & "")
            cmd.Parameters.AddWithValue("@productname", DataGridView1ALLNOBATCH.Rows(k).Cells(1).Value & "")
            cmd.ExecuteNonQuery()
        Next
        MsgBox("SUCCESS")
    End Sub
End Class
