' Fills the item information panel of the quotation entry form for the product selected in a grid.
' A key release in DataGridView3 reads that row's product name from cell 0, totals its stock and
' copies a sale and purchase rate from stockentry into the row, then calls iteminfodetals.
' iteminfodetals loads the product master row and the first stockentry row into labels, first for
' DataGridView3 and then, unless CheckBox3 is ticked, for DataGridView4posgride, so the second
' grid's values overwrite the first's. All queries go through the form's shared cnt connection and
' its cmd and reader fields, so cnt must already be open when ExecuteReader is reached.
Imports System.Data.OleDb
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class quotationentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every key release, so moving through the grid with the arrow keys refreshes stock,
    ''' rates and details for the row that becomes current.
    ''' </summary>
    Private Sub DataGridView3_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView3.KeyUp
        CheckBox1.Checked = False
        If CheckBox4.Checked = True Then
            GroupBox7item.Show()
        End If


        Label57.Text = "Item Stock : "
        ' A null stock cell is set to 0 before the lookup, so it holds a number even when no stock
        ' sum is found later.
        If DataGridView3.CurrentRow IsNot Nothing AndAlso IsDBNull(DataGridView3.CurrentRow.Cells(1).Value) Then
            DataGridView3.CurrentRow.Cells(1).Value = 0
        End If

        If DataGridView3.Rows.Count > 0 AndAlso DataGridView3.CurrentRow IsNot Nothing Then
            ' SUM always returns one row, and that value is null when the product has no
            ' stockentry rows; in that case the label shows 0 and cell 1 keeps its earlier value.
            ' OleDb parameters are positional, so the name passed to AddWithValue is not matched
            ' against the ? placeholder.
            cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", "" & DataGridView3.CurrentRow.Cells(0).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    Label57.Text = "Item Stock : " & 0
                Else
                    Label57.Text = "Item Stock : " & reader(0)
                    DataGridView3.CurrentRow.Cells(1).Value = reader(0)
                End If

            Loop
            reader.Close()

            ' Each matching stockentry row overwrites cells 3 and 4 in turn, so the row read last
            ' decides the sale rate (cell 3) and purchase rate (cell 4). A null sale rate zeroes
            ' both cells.
            cmd = New OleDbCommand("select salerate,purrate from stockentry  where productname=?", cnt)
            cmd.Parameters.AddWithValue("@productname", "" & DataGridView3.CurrentRow.Cells(0).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    DataGridView3.CurrentRow.Cells(3).Value = 0
                    DataGridView3.CurrentRow.Cells(4).Value = 0
                Else
                    DataGridView3.CurrentRow.Cells(3).Value = reader(0)
                    DataGridView3.CurrentRow.Cells(4).Value = reader(1)
                End If

            Loop
            reader.Close()
            ' Both readers are closed by this point, and iteminfodetals reassigns the same cmd and
            ' reader fields.
            iteminfodetals()
        End If
    End Sub

    ''' <summary>
    ''' Shows product details for the current row of each grid in one shared set of labels. Each
    ''' section first resets its labels to placeholders. If a product is missing or has a null
    ''' column, the Catch reports the exception, and any label not yet filled keeps '-' (or '0' for
    ''' minimum quantity).
    ''' </summary>
    Public Sub iteminfodetals()
        If DataGridView3.Rows.Count > 0 Then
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
                Dim Adp As OleDbDataAdapter
                Dim cb As OleDbCommandBuilder
                Dim source As String

                ' Only Rows(0) is read. If no productname row matches, Rows(0) throws and the
                ' Catch shows the message. A DBNull column also throws when assigned to a label's
                ' Text.
                source = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2,minqty,rackno from productname where productname=?"
                Adp = New OleDbDataAdapter(source, cnt)
                Adp.SelectCommand.Parameters.AddWithValue("@productname", "" & DataGridView3.CurrentRow.Cells(0).Value)
                cb = New OleDbCommandBuilder(Adp)
                Adp.Fill(ds, "productname")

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
                ' Counts batches first, so the rate lookup runs only when the product has at least
                ' one stockentry row. Otherwise the rate labels keep their placeholders and P.Rate
                ' shows 0.
                cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("@productname", "" & DataGridView3.CurrentRow.Cells(0).Value)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If reader(0) > 0 Then
                        Dim ds As New DataSet
                        Dim Adp As OleDbDataAdapter
                        Dim cb As OleDbCommandBuilder
                        Dim source As String
                        source = "select purrate,salerate,scheme,disper,mrprate from stockentry where productname=?"
                        Adp = New OleDbDataAdapter(source, cnt)
                        Adp.SelectCommand.Parameters.AddWithValue("@productname", "" & DataGridView3.CurrentRow.Cells(0).Value)
                        cb = New OleDbCommandBuilder(Adp)
                        Adp.Fill(ds, "stockentry")
                        ' Rates come from the first stockentry row returned. This can differ from
                        ' the values KeyUp copied into the grid cells, which come from the last
                        ' row read.
                        lblpurrate.Text = ds.Tables(0).Rows(0).Item(0)
                        lblpurrateitem.Text = "P.Rate : " & ds.Tables(0).Rows(0).Item(0)
                        lblsalerate.Text = ds.Tables(0).Rows(0).Item(1)
                        lblmrp.Text = ds.Tables(0).Rows(0).Item(4)
                        ' Profit percent is (sale - purchase) * 100 / purchase, rounded to 2
                        ' places, with both rates parsed back from the label texts by Val. For
                        ' example, purchase 80 and sale 100 gives '25 (Profit Amt:.20)'. Val
                        ' returns Double, so a purchase rate of 0 yields an infinite or NaN result
                        ' rather than an exception.
                        lblprofitper.Text = Math.Round(Val(Val(lblsalerate.Text) - Val(lblpurrate.Text)) * 100 / Val(lblpurrate.Text), 2) & " (Profit Amt:." & Val(lblsalerate.Text) - Val(lblpurrate.Text) & ")"
                        lblscheme.Text = ds.Tables(0).Rows(0).Item(2) & " Dis%:" & ds.Tables(0).Rows(0).Item(3)
                    End If
                Loop

                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' Closes the reader when an exception left it open, so later code that reuses the
                ' reader field does not meet an open reader.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            End Try
            ' Moves focus back to DataGridView3, so further key presses keep reaching its KeyUp
            ' handler.
            DataGridView3.Select()
        End If
        ' This block runs whether or not the block above did. With CheckBox3 unticked and rows in
        ' DataGridView4posgride, it rewrites every label from that grid's current row.
        If CheckBox3.Checked = False Then
            If DataGridView4posgride.Rows.Count > 0 Then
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
                    Dim Adp As OleDbDataAdapter
                    Dim cb As OleDbCommandBuilder
                    Dim source As String

                    source = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2,minqty,rackno from productname where productname=?"
                    Adp = New OleDbDataAdapter(source, cnt)
                    ' Uses DataGridView4posgride's current row. If that grid has no current row,
                    ' the NullReferenceException is caught and shown in the same way as a missing
                    ' product.
                    Adp.SelectCommand.Parameters.AddWithValue("@productname", "" & DataGridView4posgride.CurrentRow.Cells(0).Value)
                    cb = New OleDbCommandBuilder(Adp)
                    Adp.Fill(ds, "productname")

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
                    cmd.Parameters.AddWithValue("@productname", "" & DataGridView4posgride.CurrentRow.Cells(0).Value)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If reader(0) > 0 Then
                            Dim ds As New DataSet
                            Dim Adp As OleDbDataAdapter
                            Dim cb As OleDbCommandBuilder
                            Dim source As String
                            source = "select purrate,salerate,scheme,disper,mrprate from stockentry where productname=?"
                            Adp = New OleDbDataAdapter(source, cnt)
                            Adp.SelectCommand.Parameters.AddWithValue("@productname", "" & DataGridView4posgride.CurrentRow.Cells(0).Value)
                            cb = New OleDbCommandBuilder(Adp)
                            Adp.Fill(ds, "stockentry")
                            lblpurrate.Text = ds.Tables(0).Rows(0).Item(0)
                            lblsalerate.Text = ds.Tables(0).Rows(0).Item(1)
                            lblpurrateitem.Text = "P.Rate : " & ds.Tables(0).Rows(0).Item(0)
                            lblmrp.Text = ds.Tables(0).Rows(0).Item(4)
                            lblprofitper.Text = Math.Round(Val(Val(lblsalerate.Text) - Val(lblpurrate.Text)) * 100 / Val(lblpurrate.Text), 2) & " (Profit Amt:." & Val(lblsalerate.Text) - Val(lblpurrate.Text) & ")"
                            lblscheme.Text = ds.Tables(0).Rows(0).Item(2) & " Dis%:" & ds.Tables(0).Rows(0).Item(3)
                        End If
                    Loop

                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                End Try
                ' Focus ends on DataGridView4posgride whenever this block runs, which overrides
                ' the earlier DataGridView3.Select.
                DataGridView4posgride.Select()
            End If
        End If


    End Sub

    Private Sub DataGridView3_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView3.SelectionChanged

    End Sub
End Class
