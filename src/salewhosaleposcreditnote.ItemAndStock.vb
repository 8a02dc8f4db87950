' Item lookup, stock return and party balance routines for a credit-note form: returned sale rows
' add their quantity and free quantity back into stockentry, and the party's balance in
' accountnameentry is lowered or adjusted. iteminfodetals fills an item details panel from
' productname and stockentry for the row selected in DataGridView3 or DataGridView4posgride, and
' casesprint writes a boxes-and-loose breakdown into column 15 of DataGridView1sale. Key handlers
' move a yellow highlight and focus through the entry fields, and Enter on the product grid picks
' the product and either loads its only batch or opens a batch picker. Every query shares the
' form's cmd and the single connection.reader, so each reader is closed before the next
' ExecuteReader is issued on the connection.
Imports System.Data.OleDb
Imports System.Math
Imports System.Data
Imports System.Drawing.Printing
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing
Imports SOGOD

Partial Public Class salewhosaleposcreditnote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the same two lookups for up to two grids in turn. If both have rows and CheckBox3 is
    ''' unchecked, the DataGridView4posgride values overwrite the DataGridView3 values, because that
    ''' block runs second.
    ''' </summary>
    Sub iteminfodetals()

        If DataGridView3.Rows.Count > 0 Then
            GroupBox7item.Show()
            Try
                ' Labels are reset to placeholders first, so a product with no row, or a lookup
                ' that fails partway, never shows the previous item's values.
                lblhsncode.Text = "-"
                lblgstper.Text = "-"
                lblsalt.Text = "-"
                lblbarcode.Text = "-"
                lblperbox.Text = "-"
                lblconvpack.Text = "-"
                lblrackno.Text = "-"
                lblminqty.Text = "0"
                lblmrp.Text = "-"
                RichTextBox2itemdesc.Text = "Item Description :"
                Dim ds As New DataSet
                Dim quy As String
                quy = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2,minqty,rackno,medicinework from productname where productname=?"
                Dim da As New OleDbDataAdapter(quy, cnt)
                da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                Dim cb As New OleDbCommandBuilder(da)
                da.Fill(ds, "productname")
                ' Rows(0) throws when the product has no row, and the exception is shown at 46.
                ' Converting a DBNull column to String also throws, so every label after the first
                ' null column keeps its placeholder.
                lblhsncode.Text = ds.Tables(0).Rows(0)(0)
                lblgstper.Text = ds.Tables(0).Rows(0)(1)
                lblsalt.Text = ds.Tables(0).Rows(0)(2)
                lblbarcode.Text = ds.Tables(0).Rows(0)(3)
                lblperbox.Text = ds.Tables(0).Rows(0)(4)
                lblconvpack.Text = ds.Tables(0).Rows(0)(5)
                lblminqty.Text = ds.Tables(0).Rows(0)(6)
                lblrackno.Text = ds.Tables(0).Rows(0)(7)
                RichTextBox2itemdesc.Text = ds.Tables(0).Rows(0)(8)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try

                lblpurrate.Text = "-"
                lblsalerate.Text = "-"
                lblscheme.Text = "-"
                lblprofitper.Text = "-"
                lblpurrateitem.Text = "P.Rate : " & 0

                ' The batch count is read first, so the rate query runs only when the product has
                ' at least one stock row. COUNT always returns one row, so the loop body runs
                ' once.
                cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", connection.cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                connection.reader = cmd.ExecuteReader
                Do While connection.reader.Read
                    If connection.reader(0) > 0 Then
                        Dim ds As New DataSet
                        Dim quy As String
                        quy = "select purrate,salerate,scheme,disper,mrprate from stockentry where productname=?"
                        Dim da As New OleDbDataAdapter(quy, cnt)
                        da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                        Dim cb As New OleDbCommandBuilder(da)
                        da.Fill(ds, "stockentry")


                        ' Without ORDER BY, when there are several batches the panel shows
                        ' whichever stockentry row comes back first.
                        lblpurrate.Text = ds.Tables(0).Rows(0)(0)
                        lblpurrateitem.Text = "P.Rate : " & ds.Tables(0).Rows(0)(0)
                        lblsalerate.Text = ds.Tables(0).Rows(0)(1)
                        lblmrp.Text = ds.Tables(0).Rows(0)(4)
                        ' Profit % is (salerate − purrate) × 100 / purrate, rounded to 2 places,
                        ' and the amount is salerate − purrate. For example, purrate 100 and
                        ' salerate 80 show "-20 (Profit Amt:.-20)". Val returns Double, so a zero
                        ' purrate gives a non-finite value instead of an exception.
                        lblprofitper.Text = Math.Round(Val(Val(lblsalerate.Text) - Val(lblpurrate.Text)) * 100 / Val(lblpurrate.Text), 2) & " (Profit Amt:." & (Val(lblsalerate.Text) - Val(lblpurrate.Text)) & ")"
                        ' Scheme and discount are joined as text, for example scheme 10+1 with
                        ' disper 5 shows "10+1 Dis%:5".
                        lblscheme.Text = ds.Tables(0).Rows(0)(2) & " Dis%:" & ds.Tables(0).Rows(0)(3)
                    End If

                Loop
                connection.reader.Close()

            Catch ex As Exception
                ' The shared reader is closed on the error path too, otherwise the next
                ' ExecuteReader on the connection would fail while it is still open.
                If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
                MsgBox(ex.Message)
            End Try
            DataGridView3.Select()
        End If
        ' The second grid is looked up only while CheckBox3 is unchecked.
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
                    Dim quy As String
                    ' This query leaves out medicinework, so RichTextBox2itemdesc keeps whatever
                    ' it held before.
                    quy = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2,minqty,rackno from productname where productname=?"
                    Dim da As New OleDbDataAdapter(quy, cnt)
                    da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                    Dim cb As New OleDbCommandBuilder(da)
                    da.Fill(ds, "productname")


                    lblhsncode.Text = ds.Tables(0).Rows(0)(0)
                    lblgstper.Text = ds.Tables(0).Rows(0)(1)
                    lblsalt.Text = ds.Tables(0).Rows(0)(2)
                    lblbarcode.Text = ds.Tables(0).Rows(0)(3)
                    lblperbox.Text = ds.Tables(0).Rows(0)(4)
                    lblconvpack.Text = ds.Tables(0).Rows(0)(5)
                    lblminqty.Text = ds.Tables(0).Rows(0)(6)
                    lblrackno.Text = ds.Tables(0).Rows(0)(7)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                Try

                    lblpurrate.Text = "-"
                    lblsalerate.Text = "-"
                    lblscheme.Text = "-"
                    lblprofitper.Text = "-"
                    lblpurrateitem.Text = "P.Rate : " & 0

                    cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", connection.cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                    connection.reader = cmd.ExecuteReader
                    Do While connection.reader.Read
                        If connection.reader(0) > 0 Then
                            Dim ds As New DataSet
                            Dim quy As String
                            quy = "select purrate,salerate,scheme,disper,mrprate from stockentry where productname=?"
                            Dim da As New OleDbDataAdapter(quy, cnt)
                            da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                            Dim cb As New OleDbCommandBuilder(da)
                            da.Fill(ds, "stockentry")


                            lblpurrate.Text = ds.Tables(0).Rows(0)(0)
                            lblsalerate.Text = ds.Tables(0).Rows(0)(1)
                            lblpurrateitem.Text = "P.Rate : " & ds.Tables(0).Rows(0)(0)
                            lblmrp.Text = ds.Tables(0).Rows(0)(4)
                            ' Same profit formula as the first block: purrate 50 and salerate 60
                            ' give "20 (Profit Amt:.10)".
                            lblprofitper.Text = Math.Round(Val(Val(lblsalerate.Text) - Val(lblpurrate.Text)) * 100 / Val(lblpurrate.Text), 2) & " (Profit Amt:." & (Val(lblsalerate.Text) - Val(lblpurrate.Text)) & ")"
                            lblscheme.Text = ds.Tables(0).Rows(0)(2) & " Dis%:" & ds.Tables(0).Rows(0)(3)
                        End If

                    Loop
                    connection.reader.Close()

                Catch ex As Exception
                    If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
                    MsgBox(ex.Message)
                End Try
                DataGridView4posgride.Select()
            End If
        End If

    End Sub

    Private Sub DataGridView3_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView3.SelectionChanged
    End Sub

    ''' <summary>
    ''' Adds each DataGridView1sale row back into stock. Every call adds again, so calling it twice
    ''' for one note counts the return twice. Rows whose product and batch pair has no stockentry
    ''' row add nothing.
    ''' </summary>
    Sub salestockupdatewho()
        For i = 0 To DataGridView1sale.Rows.Count - 1
            cmd = New OleDbCommand("select * from stockentry where productname=? and batchno=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(1).Value))
            ' The reader is only used to test HasRows for the product and batch pair, and is
            ' closed at 188 after any update.
            connection.reader = cmd.ExecuteReader
            If connection.reader.HasRows Then
                ' Returned quantity (column 4) plus free quantity (column 14) goes back into the
                ' matching product and batch. For example, 10 returned and 2 free add 12 to
                ' totalstock.
                cmd = New OleDbCommand("update stockentry set totalstock=totalstock +" & Val(Val(DataGridView1sale.Rows(i).Cells(4).Value) + Val(DataGridView1sale.Rows(i).Cells(14).Value)) & " where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(1).Value))
                cmd.ExecuteNonQuery()

            End If
            ' Closed on every row, so the next iteration can open a new reader.
            connection.reader.Close()
        Next
    End Sub

    Private Sub txtamount_KeyDown(sender As Object, e As KeyEventArgs) Handles txtamount.KeyDown

    End Sub

    Private Sub txtamount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtamount.KeyPress
        ' Digits (codes 48 to 57) pass. Of the remaining keys only backspace (8) and the period
        ' (46) are let through, and the rest are swallowed by setting Handled.
        If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then

        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
                e.Handled = True
            End If
        End If
        ' A second period is blocked, so typing "12.5" then "." leaves "12.5".
        If Asc(e.KeyChar) = 46 And Me.txtamount.Text.Contains(".") Then e.Handled = True
    End Sub

    Private Sub txtamount_TextChanged(sender As Object, e As EventArgs) Handles txtamount.TextChanged

    End Sub

    Private Sub txtfreeqty_KeyDown(sender As Object, e As KeyEventArgs) Handles txtfreeqty.KeyDown
        ' Enter moves the yellow highlight and focus on to the discount field. End calls middlecal
        ' instead.
        If e.KeyCode = Keys.Enter Then

            txtfreeqty.BackColor = Color.White
            txtdisper.BackColor = Color.Yellow
            txtdisper.Select()
        ElseIf e.KeyCode = Keys.End Then
            middlecal()
        End If

    End Sub

    Private Sub txtfreeqty_TextChanged(sender As Object, e As EventArgs) Handles txtfreeqty.TextChanged

    End Sub

    Private Sub txtcasename_KeyDown(sender As Object, e As KeyEventArgs) Handles txtcasename.KeyDown
        ' Enter turns a case count into pieces: 3 cases with 12 per box in Label61 gives 36 in
        ' txtqty.
        If e.KeyCode = Keys.Enter Then
            If txtcasename.Text = "" Then
                ' An empty case count becomes "0", so Val below reads a definite 0.
                txtcasename.Text = 0
            End If
            ' The warning does not stop the calculation. With box qty 0 or empty, txtqty becomes
            ' 0.
            If Label61.Text = "0" Or Label61.Text = "" Then
                MsgBox("<-- Please Check Product Box Qty -->")
            End If
            txtqty.Text = Val(txtcasename.Text) * Val(Label61.Text)
            txtqty.BackColor = Color.Yellow
            txtcasename.BackColor = Color.White
            txtqty.Select()
        End If
    End Sub

    Private Sub txtcasename_TextChanged(sender As Object, e As EventArgs) Handles txtcasename.TextChanged

    End Sub
    Sub accountbalace()
        Try
            ' This overwrites the balance instead of taking from it in SQL, so lblbackdues must
            ' already hold this account's current dues. A return lowers them: for example, 500
            ' back dues less 120 on this note stores 380. The account is matched on the exact
            ' text of txtname.
            cmd = New OleDbCommand("update accountnameentry set balanceamt=" & Val(lblbackdues.Text) - Val(txtdusesamt.Text) & " where accname=?", connection.cnt)
            ' Only the account name is a parameter. The new balance is built into the SQL text,
            ' and any error is shown without retrying.
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' The note's dues as saved (net less received), read by its entry number.
    Function storeddues() As Double
        ' With net 1000 and received 400, the result is 600. The entry number is matched as a
        ' number through Val.
        cmd = New OleDbCommand("select netamt-receiveamt from creditnoteentry where entryno=?", connection.cnt)
        cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
        ' A missing row gives Nothing and a null gives DBNull. Appending "" turns both into an
        ' empty string, which Val reads as 0.
        Return Val(cmd.ExecuteScalar() & "")
    End Function

    ' Adds an amount to the party's balance in SQL; the account is matched on txtname.
    Sub addbalance(amount As Double)
        ' The amount is added in SQL rather than overwritten, so a negative amount lowers the
        ' balance.
        cmd = New OleDbCommand("update accountnameentry set balanceamt=balanceamt+? where accname=?", connection.cnt)
        cmd.Parameters.AddWithValue("?", amount)
        cmd.Parameters.AddWithValue("?", txtname.Text)
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' For each sale row, looks up the product's packqty and writes the quantity split into boxes
    ''' and loose pieces into column 15. A product with no productname row leaves column 15
    ''' unchanged.
    ''' </summary>
    Sub casesprint()
        Try
            Dim var As String = ""
            For i = 0 To DataGridView1sale.Rows.Count - 1
                cmd = New OleDbCommand("select 1,pr.packqty from productname pr where pr.productname=?", connection.cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                connection.reader = cmd.ExecuteReader

                Do While connection.reader.Read
                    ' A null packqty cannot be split. Column 15 becomes empty when the batch cell
                    ' is empty, and 0 otherwise.
                    If IsDBNull(connection.reader(1)) = True Then

                        If DataGridView1sale.Rows(i).Cells(1).Value = "" Then

                            DataGridView1sale.Rows(i).Cells(15).Value = ""
                        Else
                            DataGridView1sale.Rows(i).Cells(15).Value = 0

                        End If
                    ElseIf connection.reader(1) = 0 Then
                        If DataGridView1sale.Rows(i).Cells(1).Value = "" Then

                            DataGridView1sale.Rows(i).Cells(15).Value = ""
                        Else
                            DataGridView1sale.Rows(i).Cells(15).Value = 0

                        End If
                    Else
                        Dim amt As String
                        amt = ""
                        Dim pb As Integer = 0
                        Dim ps As Integer = 0

                        ' The loop counts pieces one at a time and rolls a full pack into pb.
                        ' Quantity 26 with packqty 12 gives pb 2 and ps 2, so "2 - 2", while 24
                        ' gives "2 - 0". A quantity of 0 or less skips the loop and gives "0 - 0".
                        For x As Double = 0 To Val(Val(DataGridView1sale.Rows(i).Cells(4).Value)) - 1
                            ps = ps + 1
                            If ps = connection.reader(1) Then
                                pb = pb + 1
                                ps = 0
                            End If
                        Next
                        amt = pb & " - " & ps
                        DataGridView1sale.Rows(i).Cells(15).Value = amt
                    End If
                Loop

                connection.reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView1sale_KeyUp(sender As Object, e As KeyEventArgs) Handles DataGridView1sale.KeyUp

        Label112.Show()
        ' The focused row's product name is shown in Label112 on every key release.
        Label112.Text = DataGridView1sale.CurrentRow.Cells(0).Value
        itemcoloursetup()
    End Sub

    Private Sub DataGridView4posgride_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView4posgride.CellContentClick

    End Sub

    Private Sub DataGridView4posgride_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView4posgride.KeyDown
        ' Shift only opens the item details panel. Enter picks the product.
        If e.KeyCode = Keys.ShiftKey Then
            GroupBox7item.Show()
        End If
        If e.KeyCode = Keys.Enter Then
            ' Sale rate, tax percent and per-box quantity come from columns 3, 5 and 6 of the
            ' product grid. Label61 is what txtcasename later multiplies by.
            txtproductname.Text = DataGridView4posgride.CurrentRow.Cells(0).Value
            txtsalerate.Text = DataGridView4posgride.CurrentRow.Cells(3).Value
            txttaxper.Text = DataGridView4posgride.CurrentRow.Cells(5).Value
            ' A rate of "0" is blanked so the field shows as empty for the user to type in.
            If txtsalerate.Text = "0" Then
                txtsalerate.Text = ""
            End If

            If txtmrp.Text = "0" Then
                txtmrp.Text = ""
            End If

            Label61.Text = DataGridView4posgride.CurrentRow.Cells(6).Value
            ' Any reader still open from an earlier lookup is closed before the batch count runs
            ' on the connection.
            connection.reader.Close()


            cmd = New OleDbCommand("select count(s.batchno) from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtproductname.Text)
            connection.reader = cmd.ExecuteReader
            Do While connection.reader.Read
                ' With more than one batch, the user picks from DataGridView4batch, which is
                ' refilled from scratch so no earlier product's batches remain. Zero or one batch
                ' falls through to fill the fields directly.
                If connection.reader(0) > 1 Then
                    CheckBox4.Checked = False
                    DataGridView4batch.Show()
                    GroupBox7batchdetails.Show()

                    DataGridView4batch.Rows.Clear()
                    connection.reader.Close()


                    cmd = New OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", connection.cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                    connection.reader = cmd.ExecuteReader
                    Do While connection.reader.Read

                        DataGridView4batch.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7))
                    Loop
                    connection.reader.Close()
                    txtproductname.Text = DataGridView4posgride.CurrentRow.Cells(0).Value
                    DataGridView4posgride.Hide()
                    GroupBox7itemgride.Hide()
                    DataGridView4batch.Select()
                    Exit Sub
                End If
                connection.reader.Close()

                ' Reached only with zero or one batch. With zero, no row is read, so txtbatchno
                ' keeps its old value and focus still moves to the quantity field.
                cmd = New OleDbCommand("select batchno,mrprate,salerate from stockentry  where productname=?", connection.cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                connection.reader = cmd.ExecuteReader
                Do While connection.reader.Read
                    ' A null batch number is shown as "-", and the rates are left as they were.
                    If IsDBNull(connection.reader(0)) = True Then
                        txtbatchno.Text = "-"
                    Else
                        txtbatchno.Text = connection.reader(0)
                        ' The rate column shown in DataGridView1sale decides the rate used: an
                        ' "MRP" header uses mrprate for the sale rate, and a "SALE" header uses
                        ' salerate while still filling MRP.
                        If DataGridView1sale.Columns(3).HeaderText = "MRP" Then
                            txtmrp.Text = connection.reader(1)

                            salerateitem = txtmrp.Text
                            txtsalerate.Text = txtmrp.Text
                        End If
                        If DataGridView1sale.Columns(3).HeaderText = "SALE" Then
                            salerateitem = connection.reader(2)
                            txtsalerate.Text = connection.reader(2)
                            txtmrp.Text = connection.reader(1)
                        End If
                        ' When incusiverate is 1, tax is taken out of the tax-inclusive rate: rate
                        ' − rate × tax / (100 + tax). For example, 118 at 18% gives 118 − 18 =
                        ' 100.
                        If incusiverate = 1 Then
                            txtsalerate.Text = Math.Round(Val(salerateitem) - Val(Val(salerateitem) * Val(txttaxper.Text) / Val((100 + Val(txttaxper.Text)))), 2)
                        End If
                    End If
                Loop
                connection.reader.Close()

                DataGridView4posgride.Hide()
                GroupBox7itemgride.Hide()
                txtsalerate.BackColor = Color.White
                txtqty.BackColor = Color.Yellow
                txtqty.Select()
                ' Exit Sub ends the handler after the first pass of the outer loop. Its reader was
                ' already closed at 383, so that loop never reads again.
                Exit Sub
            Loop
        End If
    End Sub

    Private Sub DataGridView4posgride_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView4posgride.KeyPress

    End Sub
End Class
