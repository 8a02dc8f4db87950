' Handles product entry on the quotation form. Typing in the product box fills a product list by
' name prefix, or by barcode or group. Pressing Enter, or a barcode lookup, loads tax, rate and
' batch details from stockentry, and a product with more than one batch opens a batch grid to
' choose from. All database work here shares one connection object whose cmd and reader fields are
' reassigned in turn, so each reader is closed before the next command runs. Rates get an
' inclusive-tax conversion when incusiverate is 1, and Button3 refreshes the sale-update form with
' the day's sales before closing.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing
Partial Public Class quotationentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads every sale dated on the homepage's current date into the salepointofsaleupdate grid,
    ''' highest entry number first, and sums netamt into that form's total box. It then closes this
    ''' form whether or not the load succeeded.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try


            ' The total is reset to 0 because the loop adds onto Val of the box text; for example,
            ' rows with netamt 100 and 250 leave 350.
            salepointofsaleupdate.txtnetamt.Text = 0
            salepointofsaleupdate.DataGridView1registrationrpt.Rows.Clear()
            ' Both ends of the BETWEEN use the same date, formatted month-day-year inside the #
            ' date delimiters, so the range covers that single day. The constant 0 fills the
            ' grid's last column.
            connection.cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0 from saleentrywho where invdate between #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# and #" + homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") + "# order by entryno desc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader

            Do While connection.reader.Read = True
                ' address1 and address2 are joined with " , " into one cell, so nine selected
                ' fields land in eight grid columns.
                salepointofsaleupdate.DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6) & " , " & connection.reader(7), connection.reader(8))
                salepointofsaleupdate.txtnetamt.Text = Val(salepointofsaleupdate.txtnetamt.Text) + connection.reader(2)
            Loop
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' If an exception skipped the Close inside the Try, the shared reader is closed here,
            ' so it is not left open for the next command on the connection.
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
        End Try
        Me.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Cmbbgroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Treats the product box text as a barcode. It swaps that text for the product's name and tax,
    ''' then fills batch and rate details the same way the Enter key path does. It is called from
    ''' the product box's KeyDown handler when chkbarcodebill is checked.
    ''' </summary>
    Sub barcodebillset()

        ' Closes whatever reader an earlier handler left on the shared connection; this expects
        ' connection.reader to already hold a reader.
        connection.reader.Close()
        Dim cb As OleDbCommandBuilder
        Dim da As OleDbDataAdapter
        Dim ds As New DataSet
        Dim SQ As String
        SQ = "select productname,saletax from productname  where barcodeno=?"
        da = New OleDbDataAdapter(SQ, connection.cnt)
        ' OleDb binds ? placeholders by position, so the parameter name is ignored and the order
        ' of AddWithValue calls is what matters.
        da.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text)
        cb = New OleDbCommandBuilder(da)
        da.Fill(ds, "productname")
        ' With no matching row the method returns and focus stays on the name box.
        ' From here on txtproductname holds the product name, and the stock queries below depend
        ' on that.
        If ds.Tables(0).Rows.Count = 0 Then
            txtproductname.Select()
            Exit Sub
        End If
        ' When several products share the barcode, only the first row returned is used.
        txtproductname.Text = ds.Tables(0).Rows(0).Item(0)
        txttaxper.Text = ds.Tables(0).Rows(0).Item(1)
        txtsalerate.Select()
        txtqty.Text = 1
        ' count(s.batchno) counts the product's stock rows that have a batch number, through the
        ' join on productname.
        connection.cmd = New OleDbCommand("select count(s.batchno) from stockentry s,productname p  where p.productname=s.productname and s.productname=?", connection.cnt)
        connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)
        connection.reader = connection.cmd.ExecuteReader

        ' An aggregate count returns one row, so the body runs once and both branches leave the
        ' method with Exit Sub.
        Do While connection.reader.Read

            ' With more than one batch, all of the product's stockentry rows go into the batch
            ' grid, the item grid is hidden and focus moves to the batch grid for a choice. For
            ' example, a count of 3 adds three rows, while a count of 0 or 1 takes the Else
            ' branch.
            If connection.reader(0) > 1 Then
                GroupBox7batchdetails.Show()
                DataGridView4posgride.Show()
                DataGridView4batch.Show()
                DataGridView4batch.Rows.Clear()
                ' The count reader is still open inside the loop, so it must be closed before the
                ' shared reader field is given a new reader.
                connection.reader.Close()

                connection.cmd = New OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)

                connection.reader = connection.cmd.ExecuteReader

                Do While connection.reader.Read = True
                    DataGridView4batch.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7))

                Loop
                connection.reader.Close()
                DataGridView4posgride.Hide()
                GroupBox7itemgride.Hide()
                DataGridView4batch.Select()
                Exit Sub
            Else
                connection.reader.Close()

                ' With zero or one batch the details are read straight into the fields. A NULL
                ' batchno sets only "-", and MRP, rate and stock keep their previous values.
                connection.cmd = New OleDbCommand("select s.batchno,s.mrprate,s.salerate,p.productname,s.totalstock from stockentry s,productname p  where p.productname=s.productname and s.productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)
                connection.reader = connection.cmd.ExecuteReader

                Do While connection.reader.Read = True
                    If IsDBNull(connection.reader(0)) Then
                        txtbatchno.Text = "-"
                    Else
                        txtbatchno.Text = connection.reader(0)
                        txtmrp.Text = connection.reader(1)
                        salerateitem = connection.reader(2)
                        txtsalerate.Text = connection.reader(2)
                        lblstocktotal.Text = connection.reader(4)

                        txtqty.Select()
                        txtqty.Text = 1
                        If incusiverate = 1 Then
                            ' Removes tax that is included in the rate: rate - rate*tax/(100+tax).
                            ' For example, 118 at 18% gives 118 - 118*18/118 = 100.
                            txtsalerate.Text = Math.Round(Val(salerateitem) - Val(Val(salerateitem) * Val(txttaxper.Text) / Val(100 + Val(txttaxper.Text))), 2)
                        End If
                    End If

                Loop
                connection.reader.Close()
                Exit Sub
            End If
        Loop
        DataGridView3.Hide()

    End Sub

    ''' <summary>
    ''' The product box's keys work as follows: F2 switches to name entry and shows the batch box,
    ''' F6 switches to barcode entry, Enter loads the product, F3 opens the product master form, and
    ''' Down moves into the active list.
    ''' </summary>
    Private Sub TextBox5_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtproductname.KeyDown
        If e.KeyCode = Keys.F2 Then
            chkbarcodebill.Checked = False
            txtbatchno.Show()

        End If
        If e.KeyCode = Keys.F6 Then
            chkbarcodebill.Checked = True
        End If
        If e.KeyCode = Keys.Enter Then
            If txtproductname.Text = "" Then
                MsgBox("<-- Please Select Product Name -->")
                txtproductname.Select()
            Else
                'barcode bill set

                If chkbarcodebill.Checked = True Then
                    barcodebillset()
                Else

                    If DataGridView3.Rows.Count > 0 Then
                        ' Name and rate come from columns 0 and 3 of DataGridView3's current row,
                        ' the list that TextBox5_TextChanged fills with SaleRate in column 3.
                        txtproductname.Text = DataGridView3.CurrentRow.Cells(0).Value()
                        Me.txtsalerate.Text = DataGridView3.CurrentRow.Cells(3).Value()


                        connection.cmd = New OleDbCommand("select count(s.batchno) from stockentry s,productname p  where p.productname=s.productname and s.productname=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)
                        connection.reader = connection.cmd.ExecuteReader

                        Do While connection.reader.Read

                            ' More than one batch is handled exactly as in barcodebillset: the
                            ' batch grid opens and takes focus for a choice.
                            If connection.reader(0) > 1 Then
                                GroupBox7batchdetails.Show()
                                DataGridView4posgride.Show()
                                DataGridView4batch.Show()
                                DataGridView4batch.Rows.Clear()
                                connection.reader.Close()

                                connection.cmd = New OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", connection.cnt)
                                connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)

                                connection.reader = connection.cmd.ExecuteReader
                                Do While connection.reader.Read = True
                                    DataGridView4batch.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7))

                                Loop
                                connection.reader.Close()
                                DataGridView4posgride.Hide()
                                GroupBox7itemgride.Hide()
                                DataGridView4batch.Select()
                                Exit Sub
                            Else
                                connection.reader.Close()
                                ' For a single batch, the rate source follows the header of the
                                ' sale grid's column 3. "MRP" copies mrprate into both the MRP and
                                ' rate boxes, and "SALE" uses salerate. With any other header the
                                ' rate taken from the list at the start stays.
                                connection.cmd = New OleDbCommand("select batchno,mrprate,salerate from stockentry  where productname=?", connection.cnt)
                                connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)


                                connection.reader = connection.cmd.ExecuteReader
                                Do While connection.reader.Read = True
                                    If IsDBNull(connection.reader(0)) Then
                                        txtbatchno.Text = "-"
                                    Else
                                        txtbatchno.Text = connection.reader(0)

                                        If DataGridView1sale.Columns(3).HeaderText = "MRP" Then
                                            txtmrp.Text = connection.reader(1)
                                            salerateitem = txtmrp.Text
                                            txtsalerate.Text = txtmrp.Text
                                        End If
                                        If DataGridView1sale.Columns(3).HeaderText = "SALE" Then
                                            salerateitem = connection.reader(2)
                                            txtsalerate.Text = connection.reader(2)
                                        End If
                                        ' Uses the same inclusive-tax formula as barcodebillset,
                                        ' applied to salerateitem, which holds the rate just
                                        ' chosen.
                                        If incusiverate = 1 Then
                                            txtsalerate.Text = Math.Round(Val(salerateitem) - Val(Val(salerateitem) * Val(txttaxper.Text) / Val(100 + Val(txttaxper.Text))), 2)
                                        End If
                                        ' The zero check compares text forms, so a rate of "0",
                                        ' "0.0" or "0.00" turns the rate box yellow and keeps
                                        ' focus there for entry. Otherwise the quantity box is
                                        ' highlighted and focused.
                                        If txtsalerate.Text = "0" Or txtsalerate.Text = "0.00" Or txtsalerate.Text = "0.0" Then
                                            txtsalerate.BackColor = Color.Yellow
                                            txtsalerate.Select()
                                        Else
                                            txtsalerate.BackColor = Color.White
                                            txtqty.BackColor = Color.Yellow
                                            txtqty.Select()
                                        End If

                                    End If

                                Loop
                                connection.reader.Close()

                                Exit Sub
                            End If
                        Loop
                        DataGridView3.Hide()
                        GroupBox7itemgride.Hide()

                        DataGridView1.Show()
                        DataGridView1.Rows.Clear()
                        ' Lists earlier sales of this product to the account in txtname. Quantity
                        ' is shown as "saleqty+salefree", for example "10+2".
                        connection.cmd = New OleDbCommand("select invdate,entryno,saleqty,salefree,purrate,disper1 from salewhosaledetail  where productname=? and accountname=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", txtproductname.Text)
                        connection.cmd.Parameters.AddWithValue("?", txtname.Text)
                        connection.reader = connection.cmd.ExecuteReader

                        Do While connection.reader.Read = True
                            DataGridView1.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2) & "+" & connection.reader(3), connection.reader(4), connection.reader(5))

                        Loop
                        connection.reader.Close()
                        txtmrp.Select()
                    Else
                        ' With an empty list the product name is taken as typed: MRP, rate and tax
                        ' reset to 0 and focus moves to the batch box.
                        DataGridView3.Hide()
                        GroupBox7itemgride.Hide()
                        txtmrp.Text = 0
                        txtsalerate.Text = 0
                        txttaxper.Text = 0
                        txtbatchno.Select()
                    End If

                End If

            End If
        Else
            If e.KeyCode = Keys.F3 Then
                ' Adding productnameentry as an owned form keeps it above this form while it is
                ' open.
                Me.AddOwnedForm(productnameentry)
                productnameentry.Show()
            End If
            ' Down goes to DataGridView3 when CheckBox3 is checked and to DataGridView4posgride
            ' otherwise; an empty list leaves focus in the product box.
            If e.KeyCode = Keys.Down Then
                If CheckBox3.Checked = True Then
                    If DataGridView3.Rows.Count > 0 Then
                        DataGridView3.Select()
                    Else
                        txtproductname.Select()
                    End If
                End If

                If CheckBox3.Checked = False Then
                    If DataGridView4posgride.Rows.Count > 0 Then
                        DataGridView4posgride.Select()
                    Else
                        txtproductname.Select()
                    End If
                Else
                End If
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' KeyPress fires before the typed character reaches the text, so every search here uses the
    ''' text as it stood before this key. For example, typing "A" after "PAR" searches "PAR%".
    ''' </summary>
    Private Sub txtproductname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtproductname.KeyPress
        ' In search-type mode cmbitemsearch picks the column matched by prefix: ITEM matches
        ' productname, BARCODE matches barcodeno and GROUP matches groupname. Each result is bound
        ' to the grid, with column 0 widened and the first cell made current.
        If chkitemsearchtype.Checked = True Then
            GroupBox7itemgride.Show()
            DataGridView4posgride.Show()
            DataGridView3.Hide()
            If cmbitemsearch.Text = "ITEM" Then
                Dim da As OleDbDataAdapter
                Dim ds As DataSet
                Dim SQ As String

                ds = New DataSet
                ' PurRate is a constant 0 in every list query, so all of these result sets share
                ' the same column layout.
                SQ = "SELECT p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.productname like ? order by p.productname asc"
                da = New OleDbDataAdapter(SQ, connection.cnt)
                da.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text & "%")
                Dim cb As OleDbCommandBuilder
                cb = New OleDbCommandBuilder(da)

                da.Fill(ds, "productlistpos")

                DataGridView4posgride.DataSource = ds.Tables(0)
                DataGridView4posgride.Columns(0).Width = 300
                If DataGridView4posgride.Rows.Count > 0 Then
                    DataGridView4posgride.CurrentCell = DataGridView4posgride.Rows(0).Cells(0)
                End If

            End If
            If cmbitemsearch.Text = "BARCODE" Then
                Dim da As OleDbDataAdapter
                Dim ds As DataSet
                Dim SQ As String

                ds = New DataSet
                SQ = "SELECT p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.barcodeno like ? order by p.productname asc"
                da = New OleDbDataAdapter(SQ, connection.cnt)
                da.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text & "%")
                Dim cb As OleDbCommandBuilder
                cb = New OleDbCommandBuilder(da)

                da.Fill(ds, "productlistpos")

                DataGridView4posgride.DataSource = ds.Tables(0)
                DataGridView4posgride.Columns(0).Width = 300
                If DataGridView4posgride.Rows.Count > 0 Then
                    DataGridView4posgride.CurrentCell = DataGridView4posgride.Rows(0).Cells(0)
                End If

            End If
            If cmbitemsearch.Text = "GROUP" Then


                Dim da As OleDbDataAdapter
                Dim ds As DataSet
                Dim SQ As String

                ds = New DataSet
                SQ = "SELECT p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.groupname like ? order by p.productname asc"
                da = New OleDbDataAdapter(SQ, connection.cnt)
                da.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text & "%")
                Dim cb As OleDbCommandBuilder
                cb = New OleDbCommandBuilder(da)

                da.Fill(ds, "productlistpos")

                DataGridView4posgride.DataSource = ds.Tables(0)
                DataGridView4posgride.Columns(0).Width = 300
                If DataGridView4posgride.Rows.Count > 0 Then
                    DataGridView4posgride.CurrentCell = DataGridView4posgride.Rows(0).Cells(0)
                End If

            End If

        End If
        ' This block also runs after the search-type block when both checkboxes allow it, and then
        ' rebinds the grid to a name-prefix list. likeproduct is set to 1 just before the test, so
        ' the Else branch's prefix search is the one that runs.
        If CheckBox3.Checked = False Then
            GroupBox7itemgride.Show()
            DataGridView4posgride.Show()
            DataGridView3.Hide()
            likeproduct = 1
            If likeproduct = 0 Then
                Dim da As OleDbDataAdapter
                Dim ds As DataSet
                Dim SQ As String

                ds = New DataSet
                SQ = "SELECT p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.productname like ? order by p.productname asc"
                da = New OleDbDataAdapter(SQ, connection.cnt)
                da.SelectCommand.Parameters.AddWithValue("?", "%" & txtproductname.Text & "%")
                Dim cb As OleDbCommandBuilder
                cb = New OleDbCommandBuilder(da)

                da.Fill(ds, "productlistpos")


                DataGridView4posgride.Columns(0).Width = 300
                If DataGridView4posgride.Rows.Count > 0 Then
                    DataGridView4posgride.CurrentCell = DataGridView4posgride.Rows(0).Cells(0)
                End If
            Else


                Dim da As OleDbDataAdapter
                Dim ds As DataSet
                Dim SQ As String

                ds = New DataSet
                SQ = "select p.productname,p.Qty,p.groupname,p.SaleRate,0 as PurRate,p.saletax,p.packqty,p.unitname,p.barcodeno FROM productname P where p.productname like ? order by p.productname asc"
                da = New OleDbDataAdapter(SQ, connection.cnt)
                da.SelectCommand.Parameters.AddWithValue("?", txtproductname.Text & "%")
                Dim cb As OleDbCommandBuilder
                cb = New OleDbCommandBuilder(da)

                da.Fill(ds, "productlistpos")

                DataGridView4posgride.DataSource = ds.Tables(0)
                DataGridView4posgride.Columns(0).Width = 300
                If DataGridView4posgride.Rows.Count > 0 Then
                End If
            End If
            ' The current row's total stock is shown in Label57 and written into that row's Qty
            ' column. A NULL sum, meaning no stock rows, shows 0 and leaves the cell unchanged.
            If DataGridView4posgride.Rows.Count > 0 Then

                connection.cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView4posgride.CurrentRow.Cells(0).Value))
                connection.reader = connection.cmd.ExecuteReader


                Do While connection.reader.Read
                    If IsDBNull(connection.reader(0)) Then
                        Label57.Text = "Item Stock : " & 0
                    Else
                        Label57.Text = "Item Stock : " & connection.reader(0)
                        DataGridView4posgride.CurrentRow.Cells(1).Value = connection.reader(0)
                    End If
                Loop
                connection.reader.Close()
            End If


        End If
        ' The key event is passed on to connection.stopkey last, after all the searches.
        connection.stopkey(sender, e)
    End Sub

    Private Sub txtproductname_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtproductname.KeyUp

    End Sub

    ''' <summary>
    ''' Runs after the text has changed. When CheckBox3 is checked and barcode entry is off,
    ''' DataGridView3 is refilled as unbound rows, with group and barcode joined by " - " in column
    ''' 2 and stock starting at 0. In barcode entry the list is not rebuilt, because the text is a
    ''' barcode.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtproductname.TextChanged
        CheckBox4.Checked = False
        GroupBox4.Hide()
        If CheckBox3.Checked = True Then
            If chkbarcodebill.Checked = False Then
                DataGridView3.Rows.Clear()
                DataGridView3.Show()
                DataGridView4posgride.Hide()
                ' Closes the reader left by an earlier handler before the shared fields are
                ' reused; this expects connection.reader to already exist.
                connection.reader.Close()
                connection.cmd = New OleDbCommand("select P.productname,0,P.groupname,p.SaleRate,0,P.saletax,p.packqty,p.unitname,p.barcodeno from productname P where P.productname like ? order by P.productname asc", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", txtproductname.Text & "%")
                connection.reader = connection.cmd.ExecuteReader

                Do While connection.reader.Read = True
                    DataGridView3.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2) & " - " & connection.reader(8), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7))
                Loop
                connection.reader.Close()
                ' When realstock is 1, each row's stock is replaced by its own sum query, so 40
                ' listed products mean 40 extra queries on every text change. A product with no
                ' stock rows gets DBNull in the cell.
                If realstock = 1 Then
                    For x As Integer = 0 To DataGridView3.Rows.Count - 1
                        connection.cmd = New OleDbCommand("select sum(totalstock) from stockentry where productname=?", connection.cnt)
                        connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.Rows(x).Cells(0).Value))
                        connection.reader = connection.cmd.ExecuteReader

                        Do While connection.reader.Read = True

                            DataGridView3.Rows(x).Cells(1).Value = connection.reader(0)

                        Loop
                        connection.reader.Close()
                    Next
                End If
            End If

            ' The label is reset first, then filled from the current row's stock. This step also
            ' runs in barcode entry, using whatever rows DataGridView3 already holds.
            Label57.Text = "Item Stock : "


            If DataGridView3.Rows.Count > 0 Then
                connection.cmd = New OleDbCommand("select sum(totalstock) from stockentry  where productname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                connection.reader = connection.cmd.ExecuteReader


                Do While connection.reader.Read
                    If IsDBNull(connection.reader(0)) Then
                        Label57.Text = "Item Stock : " & 0
                    Else
                        Label57.Text = "Item Stock : " & connection.reader(0)
                        DataGridView3.CurrentRow.Cells(1).Value = connection.reader(0)
                    End If
                Loop
                connection.reader.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter moves from MRP to the sale rate; other keys do nothing here.
    ''' </summary>
    Private Sub TextBox7_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtmrp.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtsalerate.Select()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Digits pass because their character codes lie between "/" and ":". Backspace (8) and "."
    ''' (46) also pass, and the second test runs on the text before the key. For example, with
    ''' "12.5" in the box a further "." is dropped, while "7" gives "12.57".
    ''' </summary>
    Private Sub txtmrp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmrp.KeyPress
        If (Asc(e.KeyChar) > Asc("/")) And (Asc(e.KeyChar) < Asc(":")) Then
            ' Allow only numbers and one decimal point

        ElseIf Not Asc(e.KeyChar) = 8 And Not Asc(e.KeyChar) = 46 Then
            e.Handled = True ' prevent any other characters
        End If
        If Asc(e.KeyChar) = 46 And txtmrp.Text.Contains(".") Then
            e.Handled = True  ' allow only one decimal point
        End If
    End Sub

    ''' <summary>
    ''' Editing the MRP hides both product lists, so a list opened while typing the product closes
    ''' once the user moves on to the rate fields.
    ''' </summary>
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmrp.TextChanged
        DataGridView3.Hide()
        GroupBox7itemgride.Hide()


    End Sub

End Class
