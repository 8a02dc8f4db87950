' Looks up and updates stock for the sale form. It fills the item details panel from the
' productname and stockentry tables for whichever grid row is current. When a product is picked in
' the POS grid it chooses a batch and a rate. It also splits sale quantities into packs and loose
' units, and lowers batch stock after a sale. All queries go through the form's shared connection
' cnt and the shared cmd and reader fields, which are closed and replaced as each query runs. On
' Enter, entry moves from field to field, and the field awaiting input is painted yellow while the
' one just left turns white.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports WebCam_Capture
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports System.Drawing.Imaging
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class salewhosaleposjms
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the item details panel for the current row of DataGridView3 and then, unless CheckBox3
    ''' is checked, for the current row of DataGridView4posgride. When both grids have rows, the
    ''' second pass overwrites the labels set by the first.
    ''' </summary>
    Sub iteminfodetals()
        Dim cb As OleDbCommandBuilder
        Dim da As OleDbDataAdapter
        ' Each lookup sits in its own Try. A missing productname row fails at Rows(0), the error
        ' is shown, and the labels keep the placeholders set just below.
        If (DataGridView3.Rows.Count > 0) Then
            GroupBox7item.Show()
            Try
                ' Placeholders are written before the query so that a failed lookup leaves no
                ' values from the previously viewed item.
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
                ' Product name is the only key. When several productname rows share a name, only
                ' the first row returned is shown.
                Dim qr As String = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2,minqty,rackno,medicinework from productname where productname=?"
                da = New OleDbDataAdapter(qr, cnt)
                da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                cb = New OleDbCommandBuilder(da)
                da.Fill(ds, "productname")
                ' Columns are read by position, so these assignments must stay in the same order
                ' as the select list above.
                lblhsncode.Text = ds.Tables(0).Rows(0).Item(0)
                lblgstper.Text = ds.Tables(0).Rows(0).Item(1)
                lblsalt.Text = ds.Tables(0).Rows(0).Item(2)
                lblbarcode.Text = ds.Tables(0).Rows(0).Item(3)
                lblperbox.Text = ds.Tables(0).Rows(0).Item(4)
                lblconvpack.Text = ds.Tables(0).Rows(0).Item(5)
                lblminqty.Text = ds.Tables(0).Rows(0).Item(6)
                lblrackno.Text = ds.Tables(0).Rows(0).Item(7)
                ' Only this DataGridView3 pass loads the item description. The POS grid pass below
                ' leaves it unchanged.
                RichTextBox2itemdesc.Text = ds.Tables(0).Rows(0).Item(8)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try
                lblpurrate.Text = "-"
                lblsalerate.Text = "-"
                lblscheme.Text = "-"
                lblprofitper.Text = "-"
                lblpurrateitem.Text = "P.Rate : " & 0
                ' The batch count decides whether stockentry has any rate to show. With zero
                ' batches, the rate labels stay "-" and P.Rate shows 0.
                cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' The count query returns exactly one row, so this body runs at most once.
                    If reader.Item(0) > 0 Then
                        Dim ds As New DataSet
                        ' No ordering is given. With several batches, the first row returned
                        ' supplies the rates, MRP, scheme and discount.
                        Dim qr As String = "select purrate,salerate,scheme,disper,mrprate from stockentry where productname=?"
                        da = New OleDbDataAdapter(qr, cnt)
                        da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                        cb = New OleDbCommandBuilder(da)
                        da.Fill(ds, "stockentry")
                        lblpurrate.Text = ds.Tables(0).Rows(0).Item(0)
                        lblpurrateitem.Text = "P.Rate : " & ds.Tables(0).Rows(0).Item(0)
                        lblsalerate.Text = ds.Tables(0).Rows(0).Item(1)
                        lblmrp.Text = ds.Tables(0).Rows(0).Item(4)
                        ' Profit is sale rate minus purchase rate, over purchase rate: purrate 80
                        ' and salerate 100 give 25 and an amount of 20. A purchase rate of 0
                        ' gives a division by zero in Double.
                        lblprofitper.Text = Math.Round(((Val(lblsalerate.Text) - Val(lblpurrate.Text)) * 100) / Val(lblpurrate.Text), 2) & " (Profit Amt:." & Val(lblsalerate.Text) - Val(lblpurrate.Text) & ")"
                        ' Scheme and discount percentage share one label, for example "2+1
                        ' Dis%:5".
                        lblscheme.Text = ds.Tables(0).Rows(0).Item(2) & " Dis%:" & ds.Tables(0).Rows(0).Item(3)
                    End If
                Loop
                reader.Close()
            Catch ex As Exception
                ' The shared reader may still be open when the error is raised, and it must be
                ' closed before another command on cnt can use it.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
            ' Gives focus back to the grid, so that arrow keys keep moving through items after the
            ' panel has been refreshed.
            DataGridView3.Select()
        End If
        ' With CheckBox3 checked, only the DataGridView3 pass above runs.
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
                    ' Same lookup as the first pass without medicinework, so the description box
                    ' keeps whatever it held before.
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
                            ' Uses the same profit formula as the DataGridView3 pass, with the
                            ' same division by the purchase rate.
                            lblprofitper.Text = Math.Round(((Val(lblsalerate.Text) - Val(lblpurrate.Text)) * 100) / Val(lblpurrate.Text), 2) & " (Profit Amt:." & Val(lblsalerate.Text) - Val(lblpurrate.Text) & ")"
                            lblscheme.Text = ds.Tables(0).Rows(0).Item(2) & " Dis%:" & ds.Tables(0).Rows(0).Item(3)
                        End If
                    Loop
                    reader.Close()
                Catch ex As Exception
                    If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                    MsgBox(ex.Message)
                End Try
                ' Focus returns to the POS grid, so the user can keep browsing or press Enter
                ' there to pick the item.
                DataGridView4posgride.Select()
            End If
        End If
    End Sub

    Private Sub DataGridView3_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView3.SelectionChanged

    End Sub

    ''' <summary>
    ''' Lowers stockentry.totalstock by the quantity sold on each DataGridView1sale row. The row is
    ''' matched on product name in cell 0 and batch in cell 1.
    ''' </summary>
    Sub salestockupdatewho()
        For K As Integer = 0 To DataGridView1sale.Rows.Count - 1
            cmd = New OleDbCommand("select * from stockentry where productname=? and batchno=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(K).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(K).Cells(1).Value))
            reader = cmd.ExecuteReader
            ' A row with no matching product and batch pair is skipped, and no stock changes for
            ' it.
            If reader.HasRows Then
                ' Subtracts cell 4 plus cell 14 as one number written into the SQL text. For
                ' example, 10 and 2 give "totalstock=totalstock -12".
                cmd = New OleDbCommand("update stockentry set totalstock=totalstock -" & Val(Val(DataGridView1sale.Rows(K).Cells(4).Value) + Val(DataGridView1sale.Rows(K).Cells(14).Value)) & " where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(K).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(K).Cells(1).Value))
                cmd.ExecuteNonQuery()
            End If
            ' The reader is closed on every row, whether or not an update ran, so the next
            ' iteration can reuse cmd and reader.
            reader.Close()
        Next
    End Sub

    Private Sub txtamount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtamount.KeyDown

    End Sub

    ''' <summary>
    ''' Allows only digits (codes 48 to 57), backspace (8) and a decimal point (46) to be typed into
    ''' the amount box.
    ''' </summary>
    Private Sub txtamount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtamount.KeyPress

        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then

        Else
            If Not Asc(e.KeyChar) = 8 And Not Asc(e.KeyChar) = 46 Then
                e.Handled = True
            End If
        End If
        ' Blocks a second decimal point. With "12.5" already entered, a further "." is ignored.
        If Asc(e.KeyChar) = 46 And txtamount.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtamount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtamount.TextChanged

    End Sub

    Private Sub txtfreeqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtfreeqty.KeyDown
        ' Enter moves to the discount field. End instead runs middlecal from the free quantity
        ' box.
        If e.KeyCode = Keys.Enter Then
            txtfreeqty.BackColor = Color.White
            txtdisper.BackColor = Color.Yellow
            txtdisper.Select()
        ElseIf e.KeyCode = Keys.End Then
            middlecal()
        End If
    End Sub

    Private Sub txtfreeqty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtfreeqty.TextChanged

    End Sub

    Private Sub txtcasename_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcasename.KeyDown
        ' Turns a case count into a quantity, using the per-box quantity that
        ' DataGridView4posgride_KeyDown stored in Label61.
        If e.KeyCode = Keys.Enter Then
            If txtcasename.Text = "" Then
                ' An empty case box is treated as 0 cases, so the quantity becomes 0.
                txtcasename.Text = 0
            End If
            ' Only warns. The calculation still runs, and an empty or zero box size gives quantity
            ' 0.
            If Label61.Text = "0" Or Label61.Text = "" Then
                MsgBox("<-- Please Check Product Box Qty -->")
            End If
            ' Example: 3 cases with 12 per box gives a quantity of 36.
            txtqty.Text = Val(txtcasename.Text) * Val(Label61.Text)
            txtqty.BackColor = Color.Yellow
            txtcasename.BackColor = Color.White
            txtqty.Select()
        End If
    End Sub

    Private Sub txtcasename_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcasename.TextChanged

    End Sub

    ''' <summary>
    ''' Writes each sale row's quantity as "full packs - loose units" into cell 15, using
    ''' productname.packqty as the pack size.
    ''' </summary>
    Sub casesprint()
        Try
            Dim strp As String = ""
            Dim k As Integer
            Dim j1 As Integer
            Dim a1 As String
            Dim a As Double
            ' One Try covers every row, so an error on one row stops the rows after it. A product
            ' with no productname row leaves its cell 15 unchanged.
            For i As Integer = 0 To DataGridView1sale.Rows.Count - 1
                cmd = New OleDbCommand("select 1,pr.packqty from productname pr where pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' The query selects the constant 1 as the first column, so these checks test
                    ' the pack size in column 1 instead.
                    If IsDBNull(reader(1)) = True Then
                        ' Without a usable pack size, cell 15 is left blank for a row with no
                        ' batch and set to 0 otherwise. A Nothing batch cell also compares equal
                        ' to "".
                        If DataGridView1sale.Rows(i).Cells(1).Value = "" Then
                            DataGridView1sale.Rows(i).Cells(15).Value = ""
                        Else
                            DataGridView1sale.Rows(i).Cells(15).Value = 0
                        End If
                    Else
                        If reader(1) = 0 Then
                            If DataGridView1sale.Rows(i).Cells(1).Value = "" Then
                                DataGridView1sale.Rows(i).Cells(15).Value = ""
                            Else
                                DataGridView1sale.Rows(i).Cells(15).Value = 0
                            End If
                        Else
                            a1 = ""
                            j1 = 0
                            k = 0
                            ' Counts units one by one, and each time k reaches the pack size it
                            ' adds a full pack and resets k. Quantity 25 with pack 12 gives j1 2
                            ' and k 1. Quantity 0 gives "0 - 0".
                            For a = 0 To (Val(DataGridView1sale.Rows(i).Cells(4).Value)) - 1
                                k = k + 1
                                If k = reader(1) Then
                                    j1 = j1 + 1
                                    k = 0
                                End If
                            Next

                            ' Example result: "2 - 1" means two full packs and one loose unit.
                            a1 = j1 & " - " & k
                            DataGridView1sale.Rows(i).Cells(15).Value = a1
                        End If
                    End If
                Loop
                reader.Close()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Any key released in the sale grid shows the current row's product name in Label112 and then
    ''' runs itemcoloursetup.
    ''' </summary>
    Private Sub DataGridView1sale_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1sale.KeyUp
        Label112.Show()
        Label112.Text = DataGridView1sale.CurrentRow.Cells(0).Value
        itemcoloursetup()
    End Sub

    Private Sub DataGridView4posgride_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4posgride.CellContentClick

    End Sub

    ''' <summary>
    ''' Shift only opens the item details panel. Enter takes the highlighted product into the entry
    ''' fields and then either opens the batch picker or fills batch and rates directly.
    ''' </summary>
    Private Sub DataGridView4posgride_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView4posgride.KeyDown
        If e.KeyCode = Keys.ShiftKey Then
            GroupBox7item.Show()
        End If
        If e.KeyCode = Keys.Enter Then
            txtproductname.Text = DataGridView4posgride.CurrentRow.Cells(0).Value
            txtsalerate.Text = DataGridView4posgride.CurrentRow.Cells(3).Value
            txttaxper.Text = DataGridView4posgride.CurrentRow.Cells(5).Value
            ' A zero sale rate from the grid is shown as blank, so the user types a rate instead
            ' of keeping 0.
            If txtsalerate.Text = "0" Then
                txtsalerate.Text = ""
            End If
            If txtmrp.Text = "0" Then
                txtmrp.Text = ""
            End If
            ' Cell 6 of the POS grid is the per-box quantity that txtcasename_KeyDown later
            ' multiplies by the case count.
            Label61.Text = DataGridView4posgride.CurrentRow.Cells(6).Value
            ' The shared reader is closed before reuse, so it must already have been assigned by
            ' an earlier query.
            reader.Close()
            ' count(s.batchno) skips rows whose batch number is null, and the join also skips
            ' stock rows with no matching productname row.
            cmd = New OleDbCommand("select count(s.batchno) from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtproductname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' With more than one batch, the user must pick one. Every batch is listed in
                ' DataGridView4batch, focus moves there, and the method returns without filling
                ' any rates.
                If reader.Item(0) > 1 Then
                    CheckBox4.Checked = False
                    DataGridView4batch.Show()
                    GroupBox7batchdetails.Show()
                    DataGridView4batch.Rows.Clear()
                    cmd = New OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        DataGridView4batch.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7))
                    Loop
                    reader.Close()
                    txtproductname.Text = DataGridView4posgride.CurrentRow.Cells(0).Value
                    DataGridView4posgride.Hide()
                    GroupBox7itemgride.Hide()
                    DataGridView4batch.Select()
                    Exit Sub
                End If
                ' Zero or one counted batch: the rates are read straight from stockentry. A row
                ' with a null batch number can still reach this step even though the count skipped
                ' it.
                reader.Close()
                cmd = New OleDbCommand("select batchno,mrprate,salerate from stockentry  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' A null batch shows "-", and for that row no MRP or sale rate is loaded.
                    If IsDBNull(reader(0)) = True Then
                        txtbatchno.Text = "-"
                    Else
                        txtbatchno.Text = reader(0)
                        ' The header of sale grid column 3 sets the rate basis. Under "MRP" the
                        ' sale rate equals the MRP, and under "SALE" it comes from salerate.
                        If DataGridView1sale.Columns(3).HeaderText = "MRP" Then
                            txtmrp.Text = reader(1)
                            salerateitem = txtmrp.Text
                            txtsalerate.Text = txtmrp.Text
                        End If
                        If DataGridView1sale.Columns(3).HeaderText = "SALE" Then
                            salerateitem = reader(2)
                            txtsalerate.Text = reader(2)
                            txtmrp.Text = reader(1)
                        End If

                        ' Takes tax out of a tax-inclusive rate: rate - rate*tax/(100+tax). A rate
                        ' of 118 at 18% gives 118 - 18 = 100.
                        If incusiverate = 1 Then
                            txtsalerate.Text = Math.Round(Val(salerateitem) - Val(Val(salerateitem) * Val(txttaxper.Text) / Val(100 + Val(txttaxper.Text))), 2)
                        End If
                    End If
                Loop
                reader.Close()
                ' The batch count always returns one row, so this Exit Sub ends the outer loop
                ' after its first pass, with quantity entry as the next step.
                DataGridView4posgride.Hide()
                GroupBox7itemgride.Hide()
                txtsalerate.BackColor = Color.White
                txtqty.BackColor = Color.Yellow
                txtqty.Select()
                Exit Sub
            Loop
        End If
    End Sub

    Private Sub DataGridView4posgride_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView4posgride.KeyPress

    End Sub
End Class
