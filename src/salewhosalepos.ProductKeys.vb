' Runs keyboard-driven product entry on a wholesale sale form, using events on the product name
' box and the MRP box. Typing a name fills a pick list with prefix-matched products from the
' productname table, together with summed stock from stockentry. CheckBox3 decides which list is
' used: DataGridView3 when checked, otherwise DataGridView4posgride. Pressing Enter takes the
' selected row, applies any discount plan valid on the entry date, and then does one of two
' things. With several stock batches it opens a batch chooser; otherwise it fills batch, MRP, sale
' rate and tax and moves focus to the field named by stopcursor. Every query reuses the shared
' connection.cmd and connection.reader fields, so each new command replaces the one held there.
Imports System.Data.OleDb
Imports System.Windows.Forms.DataGridView


Partial Public Class salewhosalepos
    Inherits System.Windows.Forms.Form

    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtproductname.KeyDown
        ' End jumps to the save or update button depending on the mode text in lblupdate; any
        ' other text leaves focus where it is.
        If e.KeyCode = Keys.End Then
            If lblupdate.Text = "NEW" Then
                btnsave.Select()
            ElseIf lblupdate.Text = "UPDATE" Then
                btnupdate.Select()
            End If

        End If
        ' Tab re-enables batch entry before moving on, because Enter may have disabled it when
        ' negativeqtysetup is 0.
        If e.KeyCode = Keys.Tab Then
            txtbatchno.Enabled = True
            txtaddless.Select()
        End If
        ' Delete clears the whole product name, not one character, and keeps focus here so a new
        ' name can be typed at once.
        If e.KeyCode = Keys.Delete Then
            txtproductname.Text = ""
            txtproductname.Select()
        End If
        If e.KeyCode = Keys.Escape Then
            txtmobileno.Select()
        End If

        ' F2 switches to single product sale and turns barcode billing off, so the batch box is
        ' shown again.
        If e.KeyCode = Keys.F2 Then
            productsalesingle()
            chkbarcodebill.Checked = False
            txtbatchno.Show()
        End If
        If e.KeyCode = Keys.F10 Then
            partyanditemsaledet()

        End If
        If e.KeyCode = Keys.F9 Then
            CheckBox4.Checked = True

        End If
        If e.KeyCode = Keys.F6 Then
            chkbarcodebill.Checked = True

        End If
        ' Both save buttons are re-enabled before the name is checked, so whichever mode lblupdate
        ' shows can be used once the line is filled.
        If e.KeyCode = Keys.Enter Then
            btnsave.Enabled = True
            btnupdate.Enabled = True
            ' An empty name shows the alert as a form owned by this one and returns focus for
            ' another try.
            If txtproductname.Text = "" Then
                Me.AddOwnedForm(massagealert)
                massagealert.Show()
                massagealert.lblalertname.Text = "Please Select Product Name"
                txtproductname.Select()
            Else

                ' In barcode billing mode all rate filling is left to barcodebillset, and none of
                ' the lookups below run.
                If chkbarcodebill.Checked = True Then
                    barcodebillset()
                Else

                    ' Cell positions follow the order in which TextChanged fills DataGridView3: 0
                    ' name, 3 sale rate, 5 tax, 8 MRP.
                    If DataGridView3.Rows.Count > 0 Then
                        txtproductname.Text = DataGridView3.CurrentRow.Cells(0).Value
                        txtsalerate.Text = DataGridView3.CurrentRow.Cells(3).Value
                        txtmrp.Text = DataGridView3.CurrentRow.Cells(8).Value
                        txttaxper.Text = DataGridView3.CurrentRow.Cells(5).Value
                        ' Discount is reset first, so a product with no plan active on the entry
                        ' date does not inherit the previous item's discount.
                        txtdisper.Text = 0
                        txtdisamt.Text = 0
                        Try

                            ' Every plan row for the product is read, and each one whose range
                            ' covers the entry date overwrites the discount fields. If two plans
                            ' overlap that day, the one read last is kept.
                            connection.cmd = New OleDbCommand("select disper,disamt,fromdate,todate from productdiscountplan where productname=? and productcode <> 0", connection.cnt)
                            connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)
                            connection.reader = connection.cmd.ExecuteReader
                            Dim getfromdate As Date
                            Dim gettodate As Date
                            While connection.reader.Read
                                getfromdate = connection.reader(2)
                                gettodate = connection.reader(3)
                                ' Only the date part of the picker is compared, and both bounds
                                ' are inclusive, so a plan is active on its first and its last
                                ' day.
                                If DateTimePicker3entry.Value.Date >= getfromdate And DateTimePicker3entry.Value.Date <= gettodate Then

                                    txtdisper.Text = connection.reader(0)
                                    txtdisamt.Text = connection.reader(1)
                                End If
                            End While
                            connection.reader.Close()

                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try


                        ' Counts the stock batches for this product, joined with productname so
                        ' only products in the master table are counted. A count above 1 opens the
                        ' batch chooser.
                        connection.cmd = New OleDbCommand("select count(s.batchno) from stockentry s,productname p  where p.productname=s.productname and s.productname=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)
                        connection.reader = connection.cmd.ExecuteReader
                        While connection.reader.Read
                            If connection.reader(0) > 1 Then
                                ' Several batches: the batch grid is refilled with each batch's
                                ' stock, rates, scheme and expiry. The handler then exits without
                                ' setting rates, leaving that to the batch the user picks.
                                GroupBox7batchdetails.Show()
                                DataGridView4posgride.Show()

                                DataGridView4batch.Show()

                                DataGridView4batch.Rows.Clear()

                                connection.cmd = New OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", connection.cnt)
                                connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)
                                connection.reader = connection.cmd.ExecuteReader
                                While connection.reader.Read
                                    DataGridView4batch.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7))
                                End While
                                connection.reader.Close()
                                ' The item grids are hidden after the batch grid is filled, and
                                ' focus goes to the batch grid so arrow keys pick a batch.
                                DataGridView4posgride.Hide()
                                GroupBox7itemgride.Hide()
                                DataGridView4batch.Select()

                                Exit Sub
                            End If
                            ' With one batch or none, a negativeqtysetup of 0 locks the batch box
                            ' so the batch comes from stock; any other value leaves it editable.
                            If negativeqtysetup = 0 Then
                                txtbatchno.Enabled = False
                            Else
                                txtbatchno.Enabled = True
                            End If

                            ' The count reader is closed before the shared reader is reused for
                            ' the rate query.
                            connection.reader.Close()

                            ' Reads batch, MRP and sale rate from stockentry and tax from the
                            ' product master for the product's stock rows.
                            connection.cmd = New OleDbCommand("select s.batchno,s.mrprate,s.salerate,p.saletax from stockentry s,productname p  where s.productname=p.productname and s.productname=?", connection.cnt)
                            connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)
                            connection.reader = connection.cmd.ExecuteReader
                            While connection.reader.Read
                                ' A null batch shows "-" and keeps the rates already copied from
                                ' the pick list.
                                If IsDBNull(connection.reader(0)) Then
                                    txtbatchno.Text = "-"
                                Else
                                    txtbatchno.Text = connection.reader(0)
                                    ' The header text of column 3 in the sale grid selects the
                                    ' billing rate: "MRP" bills at MRP, "SALE" at the stock sale
                                    ' rate. salerateitem keeps that rate before any tax is taken
                                    ' out.
                                    If DataGridView1sale.Columns(3).HeaderText = "MRP" Then
                                        txtmrp.Text = connection.reader(1)
                                        salerateitem = txtmrp.Text
                                        txtsalerate.Text = txtmrp.Text
                                        txttaxper.Text = connection.reader(3)
                                    End If
                                    If DataGridView1sale.Columns(3).HeaderText = "SALE" Then
                                        salerateitem = connection.reader(2)
                                        txtsalerate.Text = connection.reader(2)
                                        txttaxper.Text = connection.reader(3)
                                        txtmrp.Text = connection.reader(1)
                                    End If
                                    ' With incusiverate 1 the rate is treated as tax-inclusive,
                                    ' and the tax part is removed as rate − rate×tax/(100+tax),
                                    ' rounded to 2 places. Example: 118 at 18% gives 118 −
                                    ' 118×18/118 = 100.
                                    If incusiverate = 1 Then
                                        txtsalerate.Text = Math.Round(Val(salerateitem) - Val(Val(salerateitem) * Val(txttaxper.Text) / Val(100 + Val(txttaxper.Text))), 2)
                                    End If
                                    ' A zero rate is spotted by text, so only "0", "0.0" and
                                    ' "0.00" are caught. The sale rate turns yellow as a warning,
                                    ' then focus goes to the field named by stopcursor.
                                    If txtsalerate.Text = "0" Or txtsalerate.Text = "0.00" Or txtsalerate.Text = "0.0" Then

                                        txtsalerate.BackColor = Color.Yellow
                                        ' If stopcursor is none of MRP, SALE or QTY, the loop goes
                                        ' on to the next stock row and focus does not move.
                                        If stopcursor = "MRP" Then
                                            txtmrp.Select()
                                            txtproductname.BackColor = Color.White
                                            txtmrp.BackColor = Color.Yellow
                                            Exit Sub
                                        ElseIf stopcursor = "SALE" Then
                                            txtsalerate.Select()
                                            txtproductname.BackColor = Color.White
                                            txtsalerate.BackColor = Color.Yellow
                                            Exit Sub
                                        ElseIf stopcursor = "QTY" Then
                                            txtqty.Select()
                                            txtproductname.BackColor = Color.White
                                            txtqty.BackColor = Color.Yellow
                                            Exit Sub
                                        End If

                                    Else
                                        ' A non-zero rate clears the warning colour and marks
                                        ' quantity yellow as the next expected entry.
                                        txtsalerate.BackColor = Color.White
                                        txtqty.BackColor = Color.Yellow
                                        If stopcursor = "MRP" Then
                                            txtmrp.Select()
                                            txtproductname.BackColor = Color.White
                                            txtmrp.BackColor = Color.Yellow
                                            Exit Sub
                                        ElseIf stopcursor = "SALE" Then
                                            txtsalerate.Select()
                                            txtproductname.BackColor = Color.White
                                            txtsalerate.BackColor = Color.Yellow
                                            Exit Sub
                                        ElseIf stopcursor = "QTY" Then
                                            txtqty.Select()
                                            txtproductname.BackColor = Color.White
                                            txtqty.BackColor = Color.Yellow
                                            Exit Sub
                                        End If
                                    End If
                                End If

                            End While
                            ' The handler ends after the rate loop, so the history lookup below
                            ' runs only when the count query returns no row.
                            connection.reader.Close()
                            Exit Sub
                        End While
                        ' The pick list is hidden and DataGridView1 is cleared for this product's
                        ' sale history.
                        DataGridView3.Hide()
                        GroupBox7itemgride.Hide()
                        DataGridView1.Show()
                        DataGridView1.Rows.Clear()
                        ' Lists past sales of this product to the account in txtname, with
                        ' quantity shown as sale and free joined by "+".
                        connection.cmd = New OleDbCommand("select invdate,entryno,saleqty,salefree,purrate,disper1 from salewhosaledetail  where productname=? and accountname=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)
                        connection.cmd.Parameters.AddWithValue("?", txtname.Text)
                        connection.reader = connection.cmd.ExecuteReader
                        While connection.reader.Read
                            DataGridView1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2) & "+" & connection.reader(3), connection.reader(4), connection.reader(5))
                        End While
                        connection.reader.Close()
                        txtbatchno.Select()
                    Else
                        ' An empty pick list zeroes MRP, rate and tax and sends focus to the batch
                        ' box for manual entry.
                        DataGridView3.Hide()
                        GroupBox7itemgride.Hide()

                        txtmrp.Text = 0
                        txtsalerate.Text = 0
                        txttaxper.Text = 0
                        txtbatchno.Select()
                    End If

                End If


            End If

        End If
        ' F3 opens the product entry form, owned by this form.
        If e.KeyCode = Keys.F3 Then
            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
        End If

        ' Down moves into whichever pick list CheckBox3 makes active. If that list is empty, focus
        ' stays in the name box.
        If e.KeyCode = Keys.Down Then
            If CheckBox3.Checked = True Then
                If DataGridView3.Rows.Count > 0 Then
                    DataGridView3.Select()
                Else
                    txtproductname.Select()
                    Exit Sub
                End If


            End If
            If CheckBox3.Checked = False Then
                If DataGridView4posgride.Rows.Count > 0 Then
                    DataGridView4posgride.Select()
                Else
                    txtproductname.Select()

                End If

            End If

        End If
    End Sub
    Private Sub txtproductname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtproductname.KeyPress

        ' KeyPress fires before the typed character reaches Text, so every search here uses the
        ' text as it was before this key.
        If chkitemsearchtype.Checked = True Then
            GroupBox7itemgride.Show()
            DataGridView4posgride.Show()
            DataGridView3.Hide()
            ' ITEM, BARCODE and GROUP each prefix-match their own column, so typing "AB" finds
            ' values starting with "AB", sorted by product name.
            If cmbitemsearch.Text = "ITEM" Then
                Dim DS As New DataSet
                Dim query As String
                query = "SELECT p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.productname like ? order by p.productname asc"
                Dim DAY As New OleDb.OleDbDataAdapter(query, connection.cnt)
                DAY.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text & "%")
                Dim CMD = New OleDb.OleDbCommandBuilder(DAY)
                DAY.Fill(DS, "productlistpos")
                ' When the grid has rows, the first row is made current so Enter and Down start at
                ' the top.
                If DataGridView4posgride.Rows.Count > 0 Then
                    DataGridView4posgride.CurrentCell = DataGridView4posgride.Rows(0).Cells(0)
                End If
            End If
            If cmbitemsearch.Text = "BARCODE" Then
                Dim DS As New DataSet
                Dim query As String
                query = "SELECT p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.barcodeno like ? order by p.productname asc"
                Dim DAY As New OleDb.OleDbDataAdapter(query, connection.cnt)
                DAY.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text & "%")
                Dim CMD = New OleDb.OleDbCommandBuilder(DAY)
                DAY.Fill(DS, "productlistpos")
                DataGridView4posgride.Columns(0).Width = 300

                If DataGridView4posgride.Rows.Count > 0 Then
                    DataGridView4posgride.CurrentCell = DataGridView4posgride.Rows(0).Cells(0)
                End If
            End If
            If cmbitemsearch.Text = "GROUP" Then
                Dim DS As New DataSet
                Dim query As String
                query = "SELECT p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.groupname like ? order by p.productname asc"
                Dim DAY As New OleDb.OleDbDataAdapter(query, connection.cnt)
                DAY.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text & "%")
                Dim CMD = New OleDb.OleDbCommandBuilder(DAY)
                DAY.Fill(DS, "productlistpos")
                DataGridView4posgride.Columns(0).Width = 300
                If DataGridView4posgride.Rows.Count > 0 Then
                    DataGridView4posgride.CurrentCell = DataGridView4posgride.Rows(0).Cells(0)
                End If
            End If
        End If
        ' With CheckBox3 unchecked, the POS grid is shown in place of DataGridView3 and fed from
        ' the query below.
        If CheckBox3.Checked = False Then
            GroupBox7itemgride.Show()
            DataGridView4posgride.Show()
            DataGridView3.Hide()
            likeproduct = 1

            If likeproduct = 0 Then
                Dim DS As New DataSet
                Dim query As String
                query = "SELECT p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.productname like ? order by p.productname asc"
                Dim DAY As New OleDb.OleDbDataAdapter(query, connection.cnt)
                DAY.SelectCommand.Parameters.AddWithValue("?", "%" & txtproductname.Text & "%")
                Dim CMD = New OleDb.OleDbCommandBuilder(DAY)
                DAY.Fill(DS, "productlistpos")
                DataGridView4posgride.Columns(0).Width = 300

                If DataGridView4posgride.Rows.Count > 0 Then
                    DataGridView4posgride.CurrentCell = DataGridView4posgride.Rows(0).Cells(0)
                End If
            Else
                ' Prefix match on product name, with the result table bound directly as the POS
                ' grid's data source.
                Dim DS As New DataSet
                Dim query As String
                query = "select p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.productname like ? order by p.productname asc"

                Dim DAY As New OleDb.OleDbDataAdapter(query, connection.cnt)
                DAY.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text & "%")
                Dim CMD = New OleDb.OleDbCommandBuilder(DAY)
                DAY.Fill(DS, "productlistpos")
                DataGridView4posgride.DataSource = DS.Tables(0)
                DataGridView4posgride.Columns(0).Width = 300
            End If
            ' Stock is summed over every stockentry row for the current product. A null sum,
            ' meaning no stock rows, shows 0 and leaves the Qty cell as loaded from productname.
            If DataGridView4posgride.Rows.Count > 0 Then
                connection.cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    If IsDBNull(connection.reader(0)) Then
                        Label57.Text = "Item Stock : " & 0
                    Else
                        Label57.Text = "Item Stock : " & connection.reader(0)
                        DataGridView4posgride.CurrentRow.Cells(1).Value = connection.reader(0)
                    End If
                End While
                connection.reader.Close()
            End If
        End If
        ' Runs on every key press, after any search above.
        connection.stopkey(sender, e)
    End Sub

    Private Sub txtproductname_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtproductname.KeyUp

    End Sub


    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView3.CellFormatting

    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtproductname.TextChanged
        ' Each edit of the name clears CheckBox4 and hides GroupBox4 before the list is rebuilt.
        CheckBox4.Checked = False

        GroupBox4.Hide()
        If CheckBox3.Checked = True Then
            ' In CheckBox3 mode, and only when barcode billing is off, DataGridView3 is rebuilt
            ' from scratch on every change.
            If chkbarcodebill.Checked = False Then
                DataGridView3.Rows.Clear()
                DataGridView3.Show()
                DataGridView4posgride.Hide()
                GroupBox7item.Show()
                ' The shared reader is closed first, since it may still hold a reader left open by
                ' another handler.
                connection.reader.Close()
                connection.cmd = New OleDbCommand("select distinct P.productname,0,P.groupname,p.SaleRate,0,P.saletax,p.packqty,p.unitname,p.barcodeno from productname P where P.productname like ? order by P.productname asc", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", txtproductname.Text & "%")
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    ' Stock (cell 1) and MRP (cell 8) start at 0 and purchase rate is 0. Group and
                    ' barcode are joined with " - " for display.
                    DataGridView3.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2) & " - " & connection.reader(8), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), 0)


                End While
                connection.reader.Close()
                ' With realstock 1, each listed product is re-read from stockentry: two queries
                ' per row, one for stock and one for rates.
                If realstock = 1 Then
                    Dim batchcount As Integer = 0
                    For batchcount = 0 To DataGridView3.Rows.Count - 1

                        connection.cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.Rows(batchcount).Cells(0).Value))
                        connection.reader = connection.cmd.ExecuteReader
                        While connection.reader.Read

                            If IsDBNull(connection.reader(0)) Then
                                DataGridView3.Rows(batchcount).Cells(1).Value = 0
                            Else
                                DataGridView3.Rows(batchcount).Cells(1).Value = connection.reader(0)
                            End If
                        End While
                        connection.reader.Close()
                        connection.cmd = New OleDbCommand("select mrprate,salerate,purrate  from stockentry where productname=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.Rows(batchcount).Cells(0).Value))
                        connection.reader = connection.cmd.ExecuteReader
                        ' With several stock rows, the rates of the row read last stay in the
                        ' grid. A null MRP zeroes sale, purchase and MRP cells for that product.
                        While connection.reader.Read

                            If IsDBNull(connection.reader(0)) Then
                                DataGridView3.Rows(batchcount).Cells(3).Value = 0
                                DataGridView3.Rows(batchcount).Cells(4).Value = 0
                                DataGridView3.Rows(batchcount).Cells(8).Value = 0
                            Else

                                DataGridView3.Rows(batchcount).Cells(3).Value = connection.reader(1)
                                DataGridView3.Rows(batchcount).Cells(4).Value = connection.reader(2)
                                DataGridView3.Rows(batchcount).Cells(8).Value = connection.reader(0)
                            End If
                        End While
                        connection.reader.Close()

                    Next
                End If
            End If
            ' The label is reset before the lookup, so a product with no stock read still shows
            ' the bare caption.
            Label57.Text = "Item Stock : "
            ' Only the current row's stock is shown in the label and copied into its stock cell.
            If DataGridView3.Rows.Count > 0 Then
                connection.cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    If IsDBNull(connection.reader(0)) Then
                        Label57.Text = "Item Stock : " & 0
                    Else
                        Label57.Text = "Item Stock : " & connection.reader(0)
                        DataGridView3.CurrentRow.Cells(1).Value = connection.reader(0)
                    End If
                End While
                connection.reader.Close()
            End If
        End If

    End Sub


    Private Sub TextBox7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmrp.KeyDown
        ' Enter moves from MRP to the sale rate box.
        If e.KeyCode = Keys.Enter Then
            txtsalerate.Select()
        End If

    End Sub
    Private Sub txtmrp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmrp.KeyPress

        ' Digits (codes 48 to 57) pass. Other keys are suppressed except backspace (8) and the
        ' decimal point (46).
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then

        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If

        ' A second decimal point is blocked: with "12.5" already typed, another "." is ignored.
        If Asc(e.KeyChar) = 46 And txtmrp.Text.Contains(".") Then
            e.Handled = True
        End If

    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmrp.TextChanged

        ' Any edit to MRP hides the product pick list and its group box.
        DataGridView3.Hide()
        GroupBox7itemgride.Hide()
    End Sub

End Class
