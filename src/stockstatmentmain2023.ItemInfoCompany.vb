' Shows stock details for a chosen product, switches between a full stock grid and a
' manufacturer-filtered grid, copies the visible grid into a report table for printing, and builds
' a company and item selection list. Typing "Y" or "y" in cmbcompanyname shows DataGridView1 and
' the company search; any other text shows DataGridView1registrationrpt, and Button2 prints
' whichever of the two that text selects. Pressing Shift in DataGridView1 calls iteminfodetals,
' which fills the detail labels from the productname and stockentry tables. All queries go through
' the shared connection cnt and the shared cmd and reader fields, so each reader is closed before
' the method ends, on errors too.
Imports System.Data.OleDb
Partial Public Class stockstatmentmain2023
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The first two lookups key on the current row of DataGridView1, while the row-count check uses
    ''' DataGridView1registrationrpt and the loose-quantity lookup uses whichever of the two grids is shown.
    ''' </summary>
    Sub iteminfodetals()
        ' The three Try blocks are independent: a failure in one shows its message and the next
        ' block still runs.
        If DataGridView1registrationrpt.Rows.Count > 0 Then
            Try
                ' Labels are reset to "-" first, so a product with no productname row (Rows(0)
                ' throws) shows dashes instead of the previous product's values.
                lblhsncode.Text = "-"
                lblgstper.Text = "-"
                lblsalt.Text = "-"
                lblbarcode.Text = "-"
                lblperbox.Text = "-"
                lblconvpack.Text = "-"
                Dim ds As New DataSet
                ' Only the first matching row is used. A null column fails the Text assignment,
                ' which leaves the remaining labels at "-".
                Dim str = "select hsncode,saletax,compositionname,barcodeno,packqty,pack2 from productname where productname=?"
                Dim da As New OleDbDataAdapter(str, cnt)
                da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells.Item(0).Value))
                Dim cb As New OleDbCommandBuilder(da)
                da.Fill(ds, "productname")
                lblhsncode.Text = ds.Tables(0).Rows(0)(0)
                lblgstper.Text = ds.Tables(0).Rows(0)(1)
                lblsalt.Text = ds.Tables(0).Rows(0)(2)
                lblbarcode.Text = ds.Tables(0).Rows(0)(3)
                lblperbox.Text = ds.Tables(0).Rows(0)(4)
                lblconvpack.Text = ds.Tables(0).Rows(0)(5)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


            Try
                lblpurrate.Text = "-"
                lblsalerate.Text = "-"
                lblscheme.Text = "-"
                lblprofitper.Text = "-"
                ' The count query returns one row, so the loop body runs once, and the rate query
                ' runs only when the product has at least one stockentry row.
                cmd = New OleDbCommand("select count(batchno) from stockentry where productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells.Item(0).Value))
                reader = cmd.ExecuteReader
                While reader.Read
                    If reader(0) > 0 Then
                        Dim ds As New DataSet
                        Dim str = "select purrate,salerate,scheme,disper from stockentry where productname=?"
                        Dim da As New OleDbDataAdapter(str, cnt)
                        da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells.Item(0).Value))
                        Dim cb As New OleDbCommandBuilder(da)
                        da.Fill(ds, "stockentry")
                        ' Rates come from the first stockentry row returned for the product,
                        ' whichever batch that is.
                        lblpurrate.Text = ds.Tables(0).Rows(0)(0)
                        lblsalerate.Text = ds.Tables(0).Rows(0)(1)
                        ' Percent is (sale - purchase) * 100 / purchase, rounded to 2 places.
                        ' Example: purrate 80, salerate 100 gives 25 and "25 (Profit Amt:.20)".
                        ' Val works in Double, so a purchase rate of 0 yields a non-finite value,
                        ' not an exception.
                        lblprofitper.Text = Math.Round(Val(Val(lblsalerate.Text) - Val(lblpurrate.Text)) * 100 / Val(lblpurrate.Text), 2) & " (Profit Amt:." & Val(lblsalerate.Text) - Val(lblpurrate.Text) & ")"
                        lblscheme.Text = ds.Tables(0).Rows(0)(2) & " Dis%:" & ds.Tables(0).Rows(0)(3)
                    End If
                End While
                reader.Close()
            Catch ex As Exception
                ' Closing the shared reader here keeps later commands that reuse the reader field
                ' from finding it still open.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try

            Try
                lblqtyloose.Text = "-"
                Dim abc As String = ""
                ' Unlike the two lookups above, this one reads the current row of whichever grid
                ' is visible.
                Dim grid As DataGridView = If(DataGridView1.Visible, DataGridView1, DataGridView1registrationrpt)
                ' Column 5 holds the quantity in loose units. A quantity of "0" skips the split
                ' and the label keeps "-".
                If grid.CurrentRow.Cells.Item(5).Value <> "0" Then
                    cmd = New OleDbCommand("select 1,pr.pack2 from productname pr where pr.productname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(grid.CurrentRow.Cells.Item(0).Value))
                    reader = cmd.ExecuteReader
                    ' When several productname rows match, each pass overwrites the label and the
                    ' last one wins.
                    While reader.Read
                        If IsDBNull(reader(0)) Then
                            If grid.CurrentRow.Cells.Item(1).Value = "" Then
                                grid.CurrentRow.Cells.Item(0).Value = ""
                            Else
                                grid.CurrentRow.Cells.Item(0).Value = 0
                            End If
                        Else
                            If reader(0) = 0 Then
                                If grid.CurrentRow.Cells.Item(1).Value = "" Then
                                    grid.CurrentRow.Cells.Item(0).Value = ""
                                Else
                                    grid.CurrentRow.Cells.Item(0).Value = 0
                                End If
                            Else

                                Dim abcs As String = ""
                                Dim r1 As Integer = 0
                                Dim r2 As Integer = 0
                                ' Counts the quantity one unit at a time. r2 rolls over into r1
                                ' each time it reaches pack2. Example: quantity 25, pack2 10 gives
                                ' r1 = 2, r2 = 5, shown as "2 - 5". A null or 0 pack2 never rolls
                                ' over, so r1 stays 0 and r2 equals the quantity.
                                For i As Double = 0 To Val(grid.CurrentRow.Cells.Item(5).Value) - 1
                                    r2 = r2 + 1
                                    If Not IsDBNull(reader(1)) AndAlso r2 = reader(1) Then
                                        r1 = r1 + 1
                                        r2 = 0
                                    End If
                                Next
                                abcs = r1 & " - " & r2
                                lblqtyloose.Text = abcs
                            End If
                        End If
                    End While
                    reader.Close()
                End If
            Catch ex As Exception
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try


        End If
        ' Focus always returns to DataGridView1registrationrpt, even when the row-count check
        ' skipped every lookup.
        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' Closes the form.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes the form, as Button5 does. The Escape key in DataGridView1 moves focus to this
    ''' button.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Only an exact "Y" or "y" prints the manufacturer-filtered grid DataGridView1. Any other
        ' text, including empty, prints the full list.
        If Not (cmbcompanyname.Text = "Y" Or cmbcompanyname.Text = "y") Then
            ' The delete runs outside the Try, so a failure here is not caught by this handler's
            ' message box.
            cmd = New OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()

            Try
                For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                    ' Placeholders are positional, so the AddWithValue order must follow the
                    ' column list. r1 takes the company name, r2 and r3 both take address1, and r4
                    ' and r5 are literal text. Grid cells 1 and 3 to 11 fill r6 to r14 and r16
                    ' (cell 2 is not copied). Label32 fills r17 and lblpurstock fills r18.
                    cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18) values(?,?,?,'gstin','dlno',?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(accountwork.Labelcompany.Text))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(accountwork.Labeladdress1.Text))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(accountwork.Labeladdress1.Text))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells.Item(1).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells.Item(3).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells.Item(4).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells.Item(5).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells.Item(6).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells.Item(7).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells.Item(8).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells.Item(9).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells.Item(10).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(i).Cells.Item(11).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(Label32.Text))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(lblpurstock.Text))
                    cmd.ExecuteNonQuery()
                Next
                ' The report name is set only after every row is inserted, so printshow reads a
                ' complete reporta table.
                printshow.Label1printshow.Text = "stockstatment"
                AddOwnedForm(printshow)
                printshow.Show()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            ' Same copy as the other branch, but the source is the filtered grid DataGridView1.
            cmd = New OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()

            Try
                For i As Integer = 0 To DataGridView1.Rows.Count - 1
                    cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18) values(?,?,?,'gstin','dlno',?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(accountwork.Labelcompany.Text))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(accountwork.Labeladdress1.Text))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(accountwork.Labeladdress1.Text))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells.Item(1).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells.Item(3).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells.Item(4).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells.Item(5).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells.Item(6).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells.Item(7).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells.Item(8).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells.Item(9).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells.Item(10).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.Rows(i).Cells.Item(11).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(Label32.Text))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(lblpurstock.Text))
                    cmd.ExecuteNonQuery()
                Next
                printshow.Label1printshow.Text = "stockstatment"
                AddOwnedForm(printshow)
                printshow.Show()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Enter applies the same grid toggle as a selection change, so typed text takes effect without
    ''' picking from the list.
    ''' </summary>
    Private Sub ComboBox3_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbcompanyname.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbcompanyname.Text = "Y" Or cmbcompanyname.Text = "y" Then
                DataGridView1.Show()
                DataGridView1registrationrpt.Hide()
                ' DataGridView1 is emptied on every toggle, so rows from an earlier filtered run
                ' never carry over into the next print.
                DataGridView1.Rows.Clear()
                GroupBox4.Show()
                Button4.Hide()
                Button6.Show()
                txtcomapnyfind.Select()
            Else
                Button6.Hide()
                Button4.Show()
                GroupBox4.Hide()
                DataGridView1.Hide()
                GroupBox4.Hide()
                DataGridView1registrationrpt.Show()
                DataGridView1.Rows.Clear()
            End If
        End If
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbcompanyname.SelectedIndexChanged
        If cmbcompanyname.Text = "Y" Or cmbcompanyname.Text = "y" Then
            DataGridView1.Show()
            DataGridView1registrationrpt.Hide()
            DataGridView1.Rows.Clear()
            GroupBox4.Show()
            Button4.Hide()
            Button6.Show()
            txtcomapnyfind.Select()
        Else
            Button6.Hide()
            Button4.Show()
            GroupBox4.Hide()
            DataGridView1.Hide()
            GroupBox4.Hide()
            DataGridView1registrationrpt.Show()
            DataGridView1.Rows.Clear()
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown1(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        ' Shift opens the detail panel and reloads it for the current row, so the labels track the
        ' row under the cursor only when Shift is pressed.
        If e.KeyCode = Keys.ShiftKey Then
            GroupBox2.Show()
            iteminfodetals()
        End If
        ' Escape shows GroupBox3 and puts focus on Button9, whose click closes the form.
        If e.KeyCode = Keys.Escape Then
            GroupBox3.Show()
            Button9.Select()

        ElseIf e.KeyCode = Keys.F3 Then
            ' F3 opens the product entry form empty.
            AddOwnedForm(productnameentry)
            productnameentry.Show()
        End If
        ' F4 opens the product entry form in edit mode and fills it from the productname row of
        ' the current product.
        If e.KeyCode = Keys.F4 Then
            AddOwnedForm(productnameentry)
            productnameentry.Show()
            Try
                productnameentry.Button1.Show()
                productnameentry.Button3.Show()
                productnameentry.Button7.Hide()
                productnameentry.lblconvtpackretail.Show()
                productnameentry.txtpack2loose.Show()
                productnameentry.txtpack2loose.Enabled = True
                Dim ds As New DataSet
                Dim str = "select * from productname where productname=?"
                Dim da As New OleDbDataAdapter(str, cnt)
                ' This lookup uses cell 1 as the product name, while iteminfodetals keys on cell 0
                ' of the same grid.
                da.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(DataGridView1.CurrentRow.Cells.Item(1).Value))
                Dim cb As New OleDbCommandBuilder(da)
                da.Fill(ds, "productname")
                ' Fields are read by position from "select *", so indexes 0 to 18 depend on the
                ' productname table's column order. Any null column stops the fill at that point.
                productnameentry.txtserialno.Text = ds.Tables(0).Rows(0)(0)
                productnameentry.cmbgroup.Text = ds.Tables(0).Rows(0)(1)
                productnameentry.cmbproductname.Text = ds.Tables(0).Rows(0)(2)
                productnameentry.txtproductnamedit.Text = ds.Tables(0).Rows(0)(2)
                productnameentry.txtcompanyname.Text = ds.Tables(0).Rows(0)(3)
                productnameentry.txtmfg.Text = ds.Tables(0).Rows(0)(4)
                productnameentry.cmbunit.Text = ds.Tables(0).Rows(0)(5)
                productnameentry.txtpack1.Text = ds.Tables(0).Rows(0)(6)
                ' txtpack2loose and txtoldpack are both loaded from the same column (index 7).
                productnameentry.txtpack2loose.Text = ds.Tables(0).Rows(0)(7)
                productnameentry.txtoldpack.Text = ds.Tables(0).Rows(0)(7)
                productnameentry.txthsncode.Text = ds.Tables(0).Rows(0)(8)
                productnameentry.cmbpurtax.Text = ds.Tables(0).Rows(0)(9)
                productnameentry.cmbsaletax.Text = ds.Tables(0).Rows(0)(10)
                productnameentry.cmbmedicine.Text = ds.Tables(0).Rows(0)(11)
                productnameentry.cmbdays.Text = ds.Tables(0).Rows(0)(12)
                productnameentry.cmbtime.Text = ds.Tables(0).Rows(0)(13)
                productnameentry.cnbdose.Text = ds.Tables(0).Rows(0)(14)
                productnameentry.txtbarcodeno.Text = ds.Tables(0).Rows(0)(15)
                productnameentry.txtboxqty.Text = ds.Tables(0).Rows(0)(16)
                productnameentry.txtcomposition.Text = ds.Tables(0).Rows(0)(17)
                productnameentry.txtminqty.Text = ds.Tables(0).Rows(0)(18)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtcomapnyfind_KeyDown(sender As Object, e As KeyEventArgs) Handles txtcomapnyfind.KeyDown
        ' Down moves focus from the search box into the company list.
        If e.KeyCode = Keys.Down Then
            DataGridView2companylist.Select()
        End If
        If e.KeyCode = Keys.Enter Then
            ' Enter on an empty box, with at least one company already chosen, ends selection and
            ' moves on to GroupBox6.
            If txtcomapnyfind.Text = "" And DataGridView3selectedcom.Rows.Count > 0 Then
                GroupBox6.Show()
                TextBox1.Select()
                Exit Sub
            End If
            ' With no current company there is nothing to add, so Enter does nothing.
            If DataGridView2companylist.CurrentRow Is Nothing Then Exit Sub
            GroupBox5.Show()
            ' Adds the company and appends its products to the item list without clearing it.
            ' Pressing Enter twice on the same company adds both the company and its products
            ' again.
            DataGridView3selectedcom.Rows.Add(DataGridView2companylist.CurrentRow.Cells.Item(0).Value)
            cmd = New OleDbCommand("select productname from productname where companyname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView2companylist.CurrentRow.Cells.Item(0).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView2itemlist.Rows.Add(reader(0))
            End While
            reader.Close()
            txtcomapnyfind.Select()
        End If
        ' F3 picks every listed company at once and replaces the earlier selection.
        If e.KeyCode = Keys.F3 Then
            If DataGridView2companylist.Rows.Count = 0 Then
                MsgBox("Please Search Company ")
                Exit Sub
            End If
            DataGridView3selectedcom.Rows.Clear()
            GroupBox5.Show()
            For i As Integer = 0 To DataGridView2companylist.Rows.Count - 1
                DataGridView3selectedcom.Rows.Add(DataGridView2companylist.Rows(i).Cells.Item(0).Value)
            Next
            DataGridView2companylist.Rows.Clear()
            GroupBox6.Show()
            TextBox1.Select()
            ' Unlike Enter, F3 clears the item list first and then loads every product in the
            ' table, not only those of the chosen companies.
            DataGridView2itemlist.Rows.Clear()
            cmd = New OleDbCommand("select productname from productname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView2itemlist.Rows.Add(reader(0))
            End While
            reader.Close()
        End If
    End Sub
End Class
