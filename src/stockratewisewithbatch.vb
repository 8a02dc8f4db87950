' Builds a stock statement per product and batch at a selectable rate, and can export it to an
' Excel workbook on the desktop. Button7 fills DataGridView1registrationrpt in two stages. One
' query seeds the rows, then for each row further queries on the same connection fill product
' details, the rate, opening stock, and inward and outward movement for the chosen dates. Four
' text boxes keep running totals as the rows are filled. Button3 reads the filled grid back and
' writes it cell by cell to a new workbook, so it gives useful output only after a report has been
' built. Escape in the grid returns focus to txtregistratonno, and Escape there closes the form.
Imports System.Data.OleDb
Imports System.Data
Public Class stockratewisewithbatch
    Dim totalrec As Decimal
    ''' <summary>
    ''' Hides RichTextBox1 when the form opens; this handler prepares nothing else.
    ''' </summary>
    Private Sub samplereportpatientwise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.Hide()

    End Sub

    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
    
    End Sub

  
    Private Sub DataGridView1registrationrpt_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub

    Private Sub DataGridView1registrationrpt_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1registrationrpt.CellFormatting

    End Sub

    ''' <summary>
    ''' First step of a two-step Escape: leaving the grid puts focus on txtregistratonno, whose own
    ''' KeyDown closes the form on a second Escape.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.Escape Then
            txtregistratonno.Select()
        Else

        End If
    End Sub

    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp

    End Sub

    ''' <summary>
    ''' Escape here closes the whole form, so with this box focused a single Escape discards the
    ''' report on screen.
    ''' </summary>
    Private Sub txtregistratonno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtregistratonno.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()

        End If

    End Sub

    Private Sub txtregistratonno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtregistratonno.TextChanged

       
    End Sub

    ''' <summary>
    ''' Builds the statement with one row per product and batch in stockentry. For each row it fills product details,
    ''' the chosen rate, and the opening quantity. It then adds inward and outward quantities within
    ''' the picked dates and computes closing figures, adding each value to the totals on the right.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Clearing the rows and resetting the four totals lets the button be pressed again without
        ' earlier runs adding into the new totals, since each total below is read back with Val
        ' and increased in place.
        DataGridView1registrationrpt.Rows.Clear()
        txtoppvalue.Text = 0
        txtinvalue.Text = 0
        txtoutvalue.Text = 0
        txtclosingvalue.Text = 0

        ' Uses the shared cmd, reader and cnt, and the connection must already be open for
        ' ExecuteReader. The Try has no Catch, so a failing query still ends the click with an
        ' error and only the reader cleanup below runs.
        Try
        cmd = New OleDb.OleDbCommand("select productname,min(serialno),0,0,0,0,0,0,0,batchno from stockentry group by productname,batchno order by productname asc ", cnt)
        reader = cmd.ExecuteReader
        While reader.Read = True
            ' Only cells 0 to 9 are filled here: name, serial, zero placeholders for cells 2 to 8,
            ' and batch in cell 9. The later queries key on name and batch. Stockentry rows
            ' sharing a product and batch form one grid row, which receives the full
            ' sums below.
            DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9))
        End While
        reader.Close()
        ' Row index a covers every seeded row, and each query is keyed on the product name in cell
        ' 0 and, from the rate onward, the batch in cell 9. Cell map used below: 10 rate; 11 and
        ' 12 opening quantity and value; 13 and 14 inward; 15 and 16 outward; 17 and 18 closing;
        ' 19 to 24 the separate inward and outward sources.
        For a = 0 To DataGridView1registrationrpt.Rows.Count - 1
            ' Product details are looked up by name only, so every batch of one product gets the
            ' same company, packs, group, HSN code, tax and barcode. If several productname rows
            ' match, the last one read fills cells 2 to 8; if none match, the zero placeholders
            ' stay.
            cmd = New OleDb.OleDbCommand("select companyname,pack1,pack2,groupname,hsncode,saletax,barcodeno from productname where productname=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(0).Value))
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows(a).Cells(2).Value = reader(0)
                DataGridView1registrationrpt.Rows(a).Cells(3).Value = reader(1)
                DataGridView1registrationrpt.Rows(a).Cells(4).Value = reader(2)
                DataGridView1registrationrpt.Rows(a).Cells(5).Value = reader(3)
                DataGridView1registrationrpt.Rows(a).Cells(6).Value = reader(4)
                DataGridView1registrationrpt.Rows(a).Cells(7).Value = reader(5)
                DataGridView1registrationrpt.Rows(a).Cells(8).Value = reader(6)
            End While
            reader.Close()

            ' ComboBox1 picks which stockentry rate column fills cell 10. The three checks compare
            ' exact text, so a value matching none of them leaves cell 10 unset. When a product
            ' and batch has several stockentry rows, each read overwrites the cell and the last
            ' row returned wins.
            If ComboBox1.Text = "PUR_RATE" Then
                cmd = New OleDb.OleDbCommand("select purrate from stockentry where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(9).Value))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1registrationrpt.Rows(a).Cells(10).Value = reader(0)
                End While
                reader.Close()
            End If
            If ComboBox1.Text = "MRP_RATE" Then
                cmd = New OleDb.OleDbCommand("select mrprate from stockentry where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(9).Value))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1registrationrpt.Rows(a).Cells(10).Value = reader(0)
                End While
                reader.Close()
            End If
            If ComboBox1.Text = "SALE_RATE" Then
                cmd = New OleDb.OleDbCommand("select salerate from stockentry where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(9).Value))
                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1registrationrpt.Rows(a).Cells(10).Value = reader(0)
                End While
                reader.Close()
            End If

            
            ' Cell 11 holds the opening quantity summed over all stockentry rows of this product
            ' and batch, with no date limit; an all-null sum becomes 0.
            cmd = New OleDb.OleDbCommand("select sum(oppqty) from stockentry where productname=? and batchno=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(9).Value))
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows(a).Cells(11).Value = If(IsDBNull(reader(0)), 0, reader(0))
            End While
            reader.Close()
            ' Runs the same sum again to get the opening value, which is quantity times the rate
            ' in cell 10, so the rate must be filled before this step. For example, 10 units at
            ' rate 5 give 50 in cell 12, and that 50 is added to txtoppvalue.
            cmd = New OleDb.OleDbCommand("select sum(oppqty) from stockentry where productname=? and batchno=?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(9).Value))
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows(a).Cells(12).Value = If(IsDBNull(reader(0)), 0, Val(reader(0))) * Val(DataGridView1registrationrpt.Rows(a).Cells(10).Value)
                txtoppvalue.Text = Val(txtoppvalue.Text) + Val(DataGridView1registrationrpt.Rows(a).Cells(12).Value)
            End While
            reader.Close()
            'puchase

            cmd = New OleDb.OleDbCommand("select sum(saleqty),sum(salefree) from purchaseentrydetail where productname=? and batchno=? and invdate between ? and ?", cnt)
            ' Purchases inside the picked range go to cell 19 as quantity plus free units. The
            ' bounds use only the date part of each picker, and BETWEEN includes both ends. The
            ' four ? markers bind by position, so parameters must be added in this order: name,
            ' batch, from, to.
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(9).Value))
            cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1from.Value.Date
            cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1to.Value.Date
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' Only the quantity sum is tested for null, and no matching rows give 0. With
                ' rows, say 4 bought and 1 free, cell 19 becomes 5.
                If IsDBNull(reader(0)) Then
                    DataGridView1registrationrpt.Rows(a).Cells(19).Value = 0
                Else
                    DataGridView1registrationrpt.Rows(a).Cells(19).Value = Val(reader(0)) + Val(reader(1))

                End If
            End While
            reader.Close()

            ' Same count taken from purchaseentrydetailest into cell 20, so both purchase tables
            ' add to inward stock.
            cmd = New OleDb.OleDbCommand("select sum(saleqty),sum(salefree) from purchaseentrydetailest where productname=? and batchno=? and invdate between ? and ?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(9).Value))
            cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1from.Value.Date
            cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1to.Value.Date
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader(0)) Then
                    DataGridView1registrationrpt.Rows(a).Cells(20).Value = 0
                Else
                    DataGridView1registrationrpt.Rows(a).Cells(20).Value = Val(reader(0)) + Val(reader(1))

                End If
            End While
            reader.Close()

            'creditnote

            cmd = New OleDb.OleDbCommand("select sum(saleqty),sum(salefree) from creditnotedetail where productname=? and batchno=? and invdate between ? and ?", cnt)
            ' Credit notes count as inward movement here and go to cell 21.
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(9).Value))
            cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1from.Value.Date
            cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1to.Value.Date
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader(0)) Then
                    DataGridView1registrationrpt.Rows(a).Cells(21).Value = 0
                Else
                    DataGridView1registrationrpt.Rows(a).Cells(21).Value = Val(reader(0)) + Val(reader(1))

                End If
            End While
            reader.Close()
            ' Inward quantity is the sum of the three inward sources. For example, 5 purchased, 0
            ' from the second table and 2 on credit notes give 7 in cell 13.
            DataGridView1registrationrpt.Rows(a).Cells(13).Value = Val(DataGridView1registrationrpt.Rows(a).Cells(19).Value) + Val(DataGridView1registrationrpt.Rows(a).Cells(20).Value) + Val(DataGridView1registrationrpt.Rows(a).Cells(21).Value)


            ' Inward value uses the same single rate as the opening value: 7 units at rate 5 give
            ' 35, which is added to txtinvalue.
            DataGridView1registrationrpt.Rows(a).Cells(14).Value = Val(DataGridView1registrationrpt.Rows(a).Cells(10).Value) * Val(DataGridView1registrationrpt.Rows(a).Cells(13).Value)
            txtinvalue.Text = Val(txtinvalue.Text) + Val(DataGridView1registrationrpt.Rows(a).Cells(14).Value)

            ' Outward movement starts here: wholesale sales in the range go to cell 22 as quantity
            ' plus free units.
            cmd = New OleDb.OleDbCommand("select sum(saleqty),sum(salefree) from salewhosaledetail where productname=? and batchno=? and invdate between ? and ?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(9).Value))
            cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1from.Value.Date
            cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1to.Value.Date
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader(0)) Then
                    DataGridView1registrationrpt.Rows(a).Cells(22).Value = 0
                Else
                    DataGridView1registrationrpt.Rows(a).Cells(22).Value = Val(reader(0)) + Val(reader(1))

                End If
            End While
            reader.Close()

            ' Debit note quantities count as outward stock and go to cell 23.
            cmd = New OleDb.OleDbCommand("select sum(saleqty),sum(salefree) from debitnoteentrydetail where productname=? and batchno=? and invdate between ? and ?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(9).Value))
            cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1from.Value.Date
            cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1to.Value.Date
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader(0)) Then
                    DataGridView1registrationrpt.Rows(a).Cells(23).Value = 0
                Else
                    DataGridView1registrationrpt.Rows(a).Cells(23).Value = Val(reader(0)) + Val(reader(1))

                End If
            End While
            reader.Close()


            ' Breakage and expiry entries use their own column names but the same product, batch
            ' and date filter, and go to cell 24 as outward stock.
            cmd = New OleDb.OleDbCommand("select sum(qtybr),sum(freebr) from breakageexpiryentry where productnamebr=? and batchbr=? and datebr between ? and ?", cnt)
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(0).Value))
            cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1registrationrpt.Rows(a).Cells(9).Value))
            cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1from.Value.Date
            cmd.Parameters.Add("?", OleDbType.Date).Value = DateTimePicker1to.Value.Date
            reader = cmd.ExecuteReader
            While reader.Read = True
                If IsDBNull(reader(0)) Then
                    DataGridView1registrationrpt.Rows(a).Cells(24).Value = 0
                Else
                    DataGridView1registrationrpt.Rows(a).Cells(24).Value = Val(reader(0)) + Val(reader(1))

                End If
            End While
            reader.Close()
            ' Outward quantity in cell 15 is cells 22 to 24 summed, and cell 16 values it at the
            ' row's rate; for example, 3 units at rate 5 give 15.
            DataGridView1registrationrpt.Rows(a).Cells(15).Value = Val(DataGridView1registrationrpt.Rows(a).Cells(22).Value) + Val(DataGridView1registrationrpt.Rows(a).Cells(23).Value) + Val(DataGridView1registrationrpt.Rows(a).Cells(24).Value)
            DataGridView1registrationrpt.Rows(a).Cells(16).Value = Val(DataGridView1registrationrpt.Rows(a).Cells(10).Value) * Val(DataGridView1registrationrpt.Rows(a).Cells(15).Value)
            txtoutvalue.Text = Val(txtoutvalue.Text) + Val(DataGridView1registrationrpt.Rows(a).Cells(16).Value)

            ' Closing quantity is opening plus inward minus outward, with no lower bound, so
            ' outward above stock shows as a negative figure. With the figures above, 10 + 7 - 3 =
            ' 14 units, and 50 + 35 - 15 = 70 is the closing value in cell 18, added to
            ' txtclosingvalue.
            DataGridView1registrationrpt.Rows(a).Cells(17).Value = Val(DataGridView1registrationrpt.Rows(a).Cells(11).Value) + Val(DataGridView1registrationrpt.Rows(a).Cells(13).Value) - Val(DataGridView1registrationrpt.Rows(a).Cells(15).Value)
            DataGridView1registrationrpt.Rows(a).Cells(18).Value = Val(DataGridView1registrationrpt.Rows(a).Cells(12).Value) + Val(DataGridView1registrationrpt.Rows(a).Cells(14).Value) - Val(DataGridView1registrationrpt.Rows(a).Cells(16).Value)
            txtclosingvalue.Text = Val(txtclosingvalue.Text) + Val(DataGridView1registrationrpt.Rows(a).Cells(18).Value)
        Next
        Finally
            ' Closes a reader left open when a query or cell assignment fails partway, so the
            ' shared connection can take the next command.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
        End Try

    End Sub

    Private Sub txtenrywise_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtenrywise.TextChanged

    End Sub

    Private Sub txtpatientname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpatientname.KeyDown

    End Sub

    Private Sub txtpatientname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientname.TextChanged

    End Sub

    Private Sub txtmobno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmobno.TextChanged
       
    End Sub

    Private Sub txttestname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtgroupname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Writes the grid to a new Excel workbook through COM interop and saves it on the desktop. In
    ''' Finally the workbook is closed without saving again and Excel is quit, whether or not the
    ''' export worked.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Start Excel and get Application object.
        Dim oExcel As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.Application()
        ' Get a new workbook.
        Dim oBook As Microsoft.Office.Interop.Excel._Workbook = oExcel.Workbooks.Add
        Dim oSheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing

        Try
            ' Add table headers going cell by cell.
            oSheet = oBook.ActiveSheet()
            oSheet.Name = "ExportedFromDatGrid"
            Dim dc As Integer = 1
            Dim dr As Integer = 1
            Dim zero As Integer = 0
            ' Row 0 decides the column set. If any of its cells has an orange back colour, zero
            ' becomes 1 and only the orange columns are exported; otherwise every column is. The
            ' grid therefore needs at least one row, or this line raises an error that the Catch
            ' below shows.
            For c As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(c).Style.BackColor = Color.Orange Then

                    zero = 1
                End If
            Next

            ' Header pass: dr is still 1, so each chosen column's header text goes to sheet column
            ' dc. The orange test and the zero test never both pass for one column, because zero
            ' is 1 whenever any cell in row 0 is orange.
            For c As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(c).Style.BackColor = Color.Orange Then


                    If dr = 1 Then
                        oSheet.Cells(dr, dc) = DataGridView1registrationrpt.Columns(c).HeaderText
                    End If
                    dc += 1
                End If
                If zero = 0 Then


                    If dr = 1 Then
                        oSheet.Cells(dr, dc) = DataGridView1registrationrpt.Columns(c).HeaderText
                    End If
                    dc += 1
                End If

            Next

            ' Data starts on sheet row 2, and dc restarts at 1 for each row.
            dc = 1
            dr = dr + 1

            For r As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1

                For c As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1

                    ' Column choice follows row 0's colours for every row, so the data lines up
                    ' under the headers written above; a cell's own colour in later rows is
                    ' ignored.
                    If DataGridView1registrationrpt.Rows(0).Cells(c).Style.BackColor = Color.Orange Then

                        ' Empty cells are written as the text 0.00 so the sheet has no gaps, and
                        ' other values go in as their ToString text.
                        If DataGridView1registrationrpt.Rows(r).Cells(c).Value <> Nothing Then
                            oSheet.Cells(dr, dc) = DataGridView1registrationrpt.Rows(r).Cells(c).Value.ToString()

                            dc += 1


                        Else
                            oSheet.Cells(dr, dc) = "0.00"

                            dc += 1

                        End If
                    End If

                    If zero = 0 Then

                        If DataGridView1registrationrpt.Rows(r).Cells(c).Value <> Nothing Then
                            oSheet.Cells(dr, dc) = DataGridView1registrationrpt.Rows(r).Cells(c).Value.ToString()

                            dc += 1


                        Else
                            oSheet.Cells(dr, dc) = "0.00"

                            dc += 1

                        End If

                    End If


                Next

                dc = 1
                dr = dr + 1

            Next

            ' SaveAs uses a fixed file name on the user's desktop, so every export targets the
            ' same path.
            oBook.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\Stock_Statment_Rate Wise(w).xlsx")

            MessageBox.Show("Export Successfull-> SAMPLE TEST REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs after success or failure; oBook and oExcel are assigned before the Try, so both
            ' exist here.
            oBook.Close(False)
            oExcel.Quit()
            oBook = Nothing
            oExcel = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Closes the form directly, the same result as the second Escape from the text box.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub cmbusername_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub
End Class
