' Drives the sale form's product picker grid (DataGridView3) from the keyboard. Some keys open
' helper forms or panels. Enter loads the chosen product's rates, tax, unit, stock and any
' discount plan active on the entry date, then either opens a batch grid when the product has
' several stock rows or fills the single batch and moves focus according to stopcursor. F4 loads
' the selected product into productnameentry for update, along with its stock rows. The queries
' share the form-level cmd and reader on cnt, and each reader is closed before cmd is rebuilt.
' itemcoloursetup recolours sale grid cells by checking them against the productname table.
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Object
Partial Public Class salewhosalepos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Most keys are tested in separate If blocks, but Back, Enter and the final Else form one
    ''' chain. So every key other than Back or Enter also reaches the F4 test and the CheckBox4 test
    ''' at the end; pressing F9, for example, ticks CheckBox4 and then shows GroupBox7item.
    ''' </summary>
    Private Sub DataGridView3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView3.KeyDown
        ' Keys.Menu is the Alt key.
        If e.KeyCode = Keys.Menu Then
            Me.AddOwnedForm(saleorderquick)
            saleorderquick.Show()
        End If

        If e.KeyCode = Keys.ShiftKey Then
            GroupBox7item.Show()

        End If

        If e.KeyCode = Keys.F9 Then
            CheckBox4.Checked = True
        End If

        If e.KeyCode = Keys.F10 Then
            partyanditemsaledet()
        End If


        If e.KeyCode = Keys.F2 Then
            productsalesingle()


        End If


        If e.KeyCode = Keys.F7 Then
            Me.AddOwnedForm(producthistory)
            producthistory.Show()
            ' Cell 0 of the current row holds the product name. With no current row, CurrentRow is
            ' Nothing and this line throws.
            producthistory.txtname.Text = DataGridView3.CurrentRow.Cells(0).Value
            producthistory.DATETIMEPIKERreg.Text = accountwork.DateTimePicker1start.Text
        End If


        If e.KeyCode = Keys.F3 Then

            Me.AddOwnedForm(productnameentry)
            productnameentry.Show()
        End If


        If e.KeyCode = Keys.Escape Then
            DataGridView3.Hide()
        End If

        ' Back returns focus to the search box so typing can continue.
        If e.KeyCode = Keys.Back Then
            txtproductname.Select()

        ElseIf e.KeyCode = Keys.Enter Then

            CheckBox4.Checked = False

            txtproductname.Text = DataGridView3.CurrentRow.Cells(0).Value


            ' When several stockentry rows match, the loop overwrites the boxes row by row, so the
            ' last row read wins. With no match, the boxes keep their earlier text.
            cmd = New OleDbCommand("select s.SaleRate,s.mrprate,p.saletax,p.unitname,s.totalstock from stockentry s,productname p where p.productname=s.productname and s.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read

                txtsalerate.Text = reader.Item(0)
                txtmrp.Text = reader.Item(1)
                txttaxper.Text = reader.Item(2)
                Label61.Text = reader.Item(3)
                lblstocktotal.Text = reader.Item(4)
            End While

            reader.Close()


            ' A zero rate is blanked so the user can type a rate instead.
            If txtsalerate.Text = "0" Then
                txtsalerate.Text = ""
            End If
            If txtmrp.Text = "0" Then
                txtmrp.Text = ""

            End If
            ' The sale grid's column 4 header takes the product's unit name.
            DataGridView1sale.Columns(4).HeaderText = Label61.Text

            DataGridView3.Hide()

            txtproductname.BackColor = Color.White
            txtsalerate.BackColor = Color.Yellow


            ' Discounts are reset to 0 first so a product with no active plan does not inherit the
            ' previous product's discount.
            txtdisper.Text = 0
            txtdisamt.Text = 0
            Try
                cmd = New OleDbCommand("select disper,disamt,fromdate,todate from productdiscountplan where productname=? and productcode <> 0", cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    Dim fromdate As Date = reader.Item(2)
                    Dim todate As Date = reader.Item(3)

                    ' The range is inclusive and compares date parts only. A plan running from the
                    ' 1st to the 10th applies to an entry dated the 10th. If several plans cover
                    ' the date, the last one read sets the boxes.
                    If DateTimePicker3entry.Value.Date >= fromdate And DateTimePicker3entry.Value.Date <= todate Then

                        txtdisper.Text = reader.Item(0)
                        txtdisamt.Text = reader.Item(1)


                    End If

                End While

                reader.Close()
            Catch ex As Exception
                ' Closes a reader left open by the failure so the later commands on cnt can run.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try


            ' More than one stock row for the product sends the user to the batch grid instead of
            ' filling a batch here.
            cmd = New OleDbCommand("select count(s.batchno) from stockentry s,productname p  where p.productname=s.productname and s.productname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' Every path through this loop body ends with Exit Sub.
                If reader.Item(0) > 1 Then
                    GroupBox7batchdetails.Show()

                    DataGridView4posgride.Show()
                    DataGridView4batch.Show()
                    DataGridView4batch.Rows.Clear()
                    ' The count reader must be closed before cmd is rebuilt for the batch list.
                    reader.Close()
                    cmd = New OleDbCommand("select batchno,totalstock,mrprate,SaleRate,purrate,traderate,scheme,expirydate from stockentry where productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", txtproductname.Text)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' Column order is batch, stock, MRP, sale rate, purchase rate, trade rate,
                        ' scheme, expiry.
                        DataGridView4batch.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))

                    End While


                    reader.Close()


                    ' Leaves focus on the batch grid for the user's choice, with the rates loaded
                    ' above still in the boxes.
                    DataGridView4posgride.Hide()
                    GroupBox7itemgride.Hide()
                    DataGridView4batch.Select()

                    Exit Sub
                ElseIf negativeqtysetup = 0 Then
                    txtbatchno.Enabled = False
                Else
                    txtbatchno.Enabled = True
                End If

                reader.Close()

                ' The last row read sets the batch. A null batch shows "-" and keeps the rates
                ' loaded by the first query.
                cmd = New OleDbCommand("select batchno,mrprate,salerate from stockentry  where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", txtproductname.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader.Item(0)) Then
                        txtbatchno.Text = "-"
                    Else
                        txtbatchno.Text = reader.Item(0)


                        ' The header of sale grid column 3 picks the rate. With "MRP", the MRP
                        ' becomes both the sale rate and salerateitem; with "SALE", the stock sale
                        ' rate is used. Any other header leaves the rates as they were.
                        If DataGridView1sale.Columns(3).HeaderText = "MRP" Then
                            txtmrp.Text = reader.Item(1)
                            salerateitem = txtmrp.Text
                            txtsalerate.Text = txtmrp.Text
                        End If
                        If DataGridView1sale.Columns(3).HeaderText = "SALE" Then
                            salerateitem = reader.Item(2)
                            txtsalerate.Text = reader.Item(2)
                            txtmrp.Text = reader.Item(1)
                        End If

                    End If
                End While
                reader.Close()
                ' Only the literal texts "0", "0.00" and "0.0" count as zero. A zero rate keeps
                ' the rate box yellow; otherwise the rate box turns white and the quantity box
                ' turns yellow. In both cases stopcursor ("MRP", "SALE" or "QTY") picks the
                ' focused box, and any other value leaves focus where it is.
                If txtsalerate.Text = "0" Or txtsalerate.Text = "0.00" Or txtsalerate.Text = "0.0" Then

                    txtsalerate.BackColor = Color.Yellow
                    If stopcursor = "MRP" Then
                        txtmrp.Select()
                        Exit Sub
                    End If
                    If stopcursor = "SALE" Then
                        txtsalerate.Select()
                        Exit Sub
                    End If
                    If stopcursor = "QTY" Then
                        txtqty.Select()
                        Exit Sub
                    End If
                Else
                    txtsalerate.BackColor = Color.White
                    txtqty.BackColor = Color.Yellow
                    If stopcursor = "MRP" Then
                        txtmrp.Select()
                        Exit Sub
                    End If
                    If stopcursor = "SALE" Then
                        txtsalerate.Select()
                        Exit Sub
                    End If
                    If stopcursor = "QTY" Then
                        txtqty.Select()
                        Exit Sub
                    End If
                End If
                Exit Sub
            End While


            DataGridView1.Show()
            DataGridView1.Rows.Clear()


            ' Lists past sales of this product to the party named in txtname. Quantity is shown as
            ' sale+free, so 10 sold with 2 free displays "10+2".
            cmd = New OleDbCommand("select invdate,entryno,saleqty,salefree,purrate,disper1 from salewhosaledetail  where productname=? and accountname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtproductname.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader
            While reader.Read

                DataGridView1.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2) & "+" & reader.Item(3), reader.Item(4), reader.Item(5))

            End While

            reader.Close()


            txtsalerate.Select()


        Else
            If e.KeyCode = Keys.F4 Then

                Dim response As Integer

                ' The MsgBoxResult is stored as an Integer and compared with MsgBoxResult.Yes.
                response = MsgBox("DO YOU WANT TO PRODUCT UPDATE -------->", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
                If response = MsgBoxResult.Yes Then    ' User chose Yes.

                    Try
                        Me.AddOwnedForm(productnameentry)
                        productnameentry.Show()


                        productnameentry.lblproductutentrytype.Text = "UPDATE.PRODUCT"
                        purchaseentry.txtboxpack.Enabled = True

                        productnameentry.CheckBox3.Enabled = False
                        productnameentry.Button1.Show()
                        productnameentry.Button3.Show()
                        productnameentry.Button7.Hide()
                        productnameentry.Label3.Text = "Hindi Name:"

                        ' The whole productname row is loaded and read by column position (0–18
                        ' and 22–25), so reordering the table's columns shifts every field below.
                        ' If no row exists, Rows(0) throws. A DBNull in a mapped column also
                        ' raises an error and stops the remaining assignments. Either error is
                        ' caught and shown.
                        Dim dt As New DataSet
                        Dim sql As String = "select * from productname where productname=?"
                        Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, cnt)
                        da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                        Dim builder As OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
                        da.Fill(dt, "productname")

                        productnameentry.txtserialno.Text = dt.Tables(0).Rows(0).Item(0)
                        productnameentry.cmbgroup.Text = dt.Tables(0).Rows(0).Item(1)
                        productnameentry.cmbproductname.Text = dt.Tables(0).Rows(0).Item(2)
                        productnameentry.txtproductnamedit.Text = dt.Tables(0).Rows(0).Item(2)
                        productnameentry.txtcompanyname.Text = dt.Tables(0).Rows(0).Item(3)
                        productnameentry.txtmfg.Text = dt.Tables(0).Rows(0).Item(4)
                        productnameentry.cmbunit.Text = dt.Tables(0).Rows(0).Item(5)
                        productnameentry.txtpack1.Text = dt.Tables(0).Rows(0).Item(6)
                        productnameentry.txtpack2loose.Text = dt.Tables(0).Rows(0).Item(7)

                        ' Column 7 also goes into txtoldpack, so it holds the loose pack value as
                        ' loaded.
                        productnameentry.txtoldpack.Text = dt.Tables(0).Rows(0).Item(7)
                        productnameentry.txthsncode.Text = dt.Tables(0).Rows(0).Item(8)
                        productnameentry.cmbpurtax.Text = dt.Tables(0).Rows(0).Item(9)
                        productnameentry.cmbsaletax.Text = dt.Tables(0).Rows(0).Item(10)
                        productnameentry.cmbmedicine.Text = dt.Tables(0).Rows(0).Item(11)
                        productnameentry.cmbdays.Text = dt.Tables(0).Rows(0).Item(12)
                        productnameentry.cmbtime.Text = dt.Tables(0).Rows(0).Item(13)
                        productnameentry.cnbdose.Text = dt.Tables(0).Rows(0).Item(14)
                        productnameentry.txtbarcodeno.Text = dt.Tables(0).Rows(0).Item(15)

                        productnameentry.txtboxqty.Text = dt.Tables(0).Rows(0).Item(16)

                        productnameentry.txtcomposition.Text = dt.Tables(0).Rows(0).Item(17)
                        productnameentry.txtminqty.Text = dt.Tables(0).Rows(0).Item(18)

                        productnameentry.txtsalerate.Text = dt.Tables(0).Rows(0).Item(22)
                        productnameentry.txtcessper.Text = dt.Tables(0).Rows(0).Item(23)
                        productnameentry.txtcessamt.Text = dt.Tables(0).Rows(0).Item(24)
                        productnameentry.txtrackno.Text = dt.Tables(0).Rows(0).Item(25)


                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try


                    Try

                        ' Stock rows are fetched by txtproductnamedit, which was filled from
                        ' column 2 above. If the first Try failed before that line, the box keeps
                        ' whatever text it had.
                        productnameentry.CheckBox3.Checked = True
                        productnameentry.GroupBox4.Show()

                        productnameentry.DataGridView1opening.Rows.Clear()
                        cmd = New OleDbCommand("select batchno,oppqty,opploose,mrprate,salerate,traderate,purrate,expirydate from stockentry where productname=?", cnt)
                        cmd.Parameters.AddWithValue("?", productnameentry.txtproductnamedit.Text)
                        reader = cmd.ExecuteReader
                        While reader.Read

                            productnameentry.DataGridView1opening.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))

                        End While
                        reader.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try

                End If


                ' This runs whether or not the user chose Yes. If any stock row exists for the
                ' product, the box quantity field in productnameentry is disabled.
                cmd = New OleDbCommand("select productname from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read

                    productnameentry.txtboxqty.Enabled = False

                End While
                reader.Close()

            End If

            ' For any key other than Back or Enter, a ticked CheckBox4 reopens the item panel.
            If CheckBox4.Checked = True Then

                GroupBox7item.Show()
            End If

        End If


    End Sub
    ''' <summary>
    ''' CheckBox3 shows or hides the picker grid.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If (CheckBox3.Checked = True) Then
            Me.DataGridView3.Show()

        Else
            Me.DataGridView3.Hide()

        End If
    End Sub

    Private Sub Button1_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)

    End Sub

    ''' <summary>
    ''' Despite its name, this handles clicks on DataGridView1sale. It ticks CheckBox4 and re-runs
    ''' the cell colouring.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1sale.CellClick
        CheckBox4.Checked = True
        CheckBox4.Show()
        itemcoloursetup()
    End Sub
    ''' <summary>
    ''' Walks every sale grid row from index 0 and runs two lookups per row: one for the tax cell
    ''' (7) and one for the name cell (0). A failure in either lookup shows a message and moves on
    ''' to the next check.
    ''' </summary>
    Sub itemcoloursetup()
        Dim j As Integer = 0


        For i As Integer = j To DataGridView1sale.Rows.Count - 1 Step 1
            Try
                cmd = New OleDbCommand("select saletax from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    ' Val reads the leading number of the cell text, so "12.5" gives 12.5 and an
                    ' empty cell gives 0. A mismatch with the product's saletax paints the cell
                    ' red on white text, and a match restores black on white. If no product row is
                    ' found, the cell keeps its current colours.
                    If reader.Item(0) <> Val(DataGridView1sale.Rows(i).Cells(7).Value) Then
                        DataGridView1sale.Rows(i).Cells(7).Style.BackColor = Color.Red
                        DataGridView1sale.Rows(i).Cells(7).Style.ForeColor = Color.White
                    Else
                        DataGridView1sale.Rows(i).Cells(7).Style.BackColor = Color.White
                        DataGridView1sale.Rows(i).Cells(7).Style.ForeColor = Color.Black

                    End If

                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


            Try
                cmd = New OleDbCommand("select productname from productname where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    ' The cell turns red only when a row is found whose stored name differs from
                    ' the cell value under VB's <> comparison. If no row is found, the cell's
                    ' colours are left unchanged.
                    If reader.Item(0) <> DataGridView1sale.Rows(i).Cells(0).Value Then
                        DataGridView1sale.Rows(i).Cells(0).Style.BackColor = Color.Red
                        DataGridView1sale.Rows(i).Cells(0).Style.ForeColor = Color.White
                    Else
                        DataGridView1sale.Rows(i).Cells(0).Style.BackColor = Color.White
                        DataGridView1sale.Rows(i).Cells(0).Style.ForeColor = Color.Black

                    End If

                End While
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        Next

    End Sub

End Class
