' Builds a sale report of vegetable sales by party and product for a chosen date range and shows
' it in a grid. The report can then go to an Excel file on the desktop or into the reporta table.
' Load fills the party and product check lists; the check-all boxes tick or clear them, and
' Button1 runs the queries. Button1 writes one yellow header row per party, then one row per
' product with sale and credit-note sums, a "Total :" row per party and a closing "Grand Total:"
' row. Pressing Enter in the grid marks columns orange, which limits which columns the Excel
' export writes.
Imports Microsoft.Office.Interop
Public Class salepartyprovegsabji
    ''' <summary>
    ''' Runs the report. An outer reader on the shared cnt connection walks the selected accounts,
    ''' CON3 lists each account's products, and CON4 sums sales and credit notes per product. Giving
    ''' each nested reader its own connection keeps them from sharing one while the others are still
    ''' open.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.DataGridView1saleallproduct.Show()


        Me.DataGridView1saleallproduct.Rows.Clear()

        ' Declared outside the Try so the Catch block can close whichever connections were opened
        ' before a failure.
        Dim CON3 As OleDb.OleDbConnection = Nothing
        Dim CON4 As OleDb.OleDbConnection = Nothing
        Try
            Dim selstring As String = ""
            Dim selparties As New List(Of Object)
            ' Builds one "?" marker per checked party and keeps the matching values in the same
            ' order, because OleDb binds parameters by position rather than by name.
            For i As Integer = 0 To Me.chkstep2partylist.Items.Count - 1
                Dim selstate As CheckState = Me.chkstep2partylist.GetItemChecked(i)
                ' GetItemChecked returns a Boolean, and CInt(True) is -1 in VB, so the -1 test is
                ' what picks up checked items. With no party checked, selstring stays empty, the
                ' statement gets an empty in() list, and any resulting error lands in the Catch
                ' below.
                If CInt(selstate) = CheckState.Checked Or CInt(selstate) = -1 Then
                    If selstring = "" Then
                        selstring = "?"
                    Else
                        selstring = selstring & "," & "?"
                    End If
                    selparties.Add(chkstep2partylist.Items.Item(i))
                End If
            Next


            Me.DataGridView1saleallproduct.Rows.Clear()

            Dim prodfilter As String = ""
            Dim selproducts As New List(Of Object)
            ' With two products checked the filter becomes " and sd.productname in(?,?)". With
            ' none checked it stays empty, so every product the party sold in the range is listed.
            For Each prod As Object In Me.chkproductlist.CheckedItems
                If prodfilter = "" Then
                    prodfilter = " and sd.productname in(?"
                Else
                    prodfilter = prodfilter & ",?"
                End If
                selproducts.Add(prod)
            Next
            If prodfilter <> "" Then prodfilter = prodfilter & ")"

            ' strparty is never assigned, so it stays empty and every account row read below
            ' passes the group test and opens its own group.
            Dim strparty As String = ""
            ' The first three sums are per-party subtotals that are reset at each new party. The
            ' grand variables accumulate them for the final row.
            Dim i1 As Integer = 0
            Dim qty As Decimal = 0
            Dim amount As Decimal = 0
            Dim disamount As Decimal = 0
            Dim netqty As Decimal = 0
            Dim netcamount As Decimal = 0
            Dim nettotalqty As Decimal = 0
            Dim totalnetsaleamt As Decimal = 0
            Dim totaldisamount As Decimal = 0
            Dim roundoff As Decimal = 0
            Dim totaldiscamt As Decimal = 0
            Dim grandnettotalamt As Decimal = 0
            Dim grandnettotalqty As Decimal = 0
            Dim grandamount As Decimal = 0
            Dim grandtotalqty As Decimal = 0
            Dim nettoalqty As Decimal = 0
            Dim nettotalamt As Decimal = 0
            Dim grandtotaldiscamt As Decimal = 0
            Dim cqty As Decimal = 0
            Dim camount As Decimal = 0

            ' The database file is chosen from the data name typed on the accountwork form and
            ' opened from the application's DataDirectory.
            CON3 = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" & tortanix.accountwork.txtdataname.Text & ".mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER")
            CON3.Open()


            'Open 2nd connection

            CON4 = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\" & tortanix.accountwork.txtdataname.Text & ".mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER")
            CON4.Open()

            Dim reader3, reader4, reader5 As OleDb.OleDbDataReader

            ' The query runs on the shared cmd and cnt, which must already be open. It returns
            ' name and address for each checked party.
            cmd = New OleDb.OleDbCommand("select acc.accname,acc.add1 from accountnameentry acc where acc.accname in(" & selstring & ")", cnt)
            For Each party As Object In selparties
                cmd.Parameters.AddWithValue("?", party)
            Next
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' When a new party starts, the previous party's subtotals are written as a "Total
                ' :" row and added to the grand sums, then cleared. i1 skips this for the first
                ' party, which has nothing before it. Example: party A sold 10, party B 5; at B
                ' this writes A's 10, grand becomes 10, and the subtotal resets to 0.
                If strparty <> reader.Item(0) Then
                    i1 = i1 + 1
                    If i1 > 1 Then

                        Me.DataGridView1saleallproduct.Rows.Add("", "", "Total :", Val(grandamount), Val(grandtotalqty), Val(nettoalqty), Val(nettotalamt), Val(grandtotaldiscamt), Val(cqty), Val(camount))

                    End If
                    grandnettotalamt = grandnettotalamt + Val(grandamount)
                    grandnettotalqty = grandnettotalqty + Val(grandtotalqty)
                    nettotalqty = nettotalqty + Val(nettoalqty)
                    totalnetsaleamt = totalnetsaleamt + Val(nettotalamt)
                    totaldisamount = totaldisamount + Val(disamount)
                    totaldiscamt = totaldiscamt + Val(grandtotaldiscamt)

                    'Reset Grand total

                    qty = 0
                    amount = 0
                    disamount = 0
                    netqty = 0
                    netcamount = 0
                    grandamount = 0
                    grandtotalqty = 0
                    nettoalqty = 0
                    nettotalamt = 0
                    grandtotaldiscamt = 0
                    cqty = 0
                    camount = 0


                    ' Party header row: name in column 0, address in column 2, shaded yellow to
                    ' set it apart from product rows.
                    Me.DataGridView1saleallproduct.Rows.Add(reader.Item(0), "", reader.Item(1))

                    Me.DataGridView1saleallproduct.Rows(Me.DataGridView1saleallproduct.Rows.Count - 1).DefaultCellStyle.BackColor = Color.Yellow
                    ' Parameters must follow marker order: account, from date, to date, then the
                    ' products from prodfilter. Column 0 of the result is a literal 0, which lands
                    ' in grid column 1.
                    cmd = New OleDb.OleDbCommand("select distinct 0,sd.productname from salegreenvegdetails sd where sd.accountname= ? and sd.entrydate between ? and ?" & prodfilter, CON3)
                    cmd.Parameters.AddWithValue("?", reader.Item(0))
                    cmd.Parameters.AddWithValue("?", datefromsale.Value.Date)
                    cmd.Parameters.AddWithValue("?", datetosale.Value.Date)
                    For Each prod As Object In selproducts
                        cmd.Parameters.AddWithValue("?", prod)
                    Next
                    reader3 = cmd.ExecuteReader
                    Do While reader3.Read = True
                        ' Each product gets its own row. The product name in column 2 is read back
                        ' from this row by the two sum queries below.
                        Me.DataGridView1saleallproduct.Rows.Add("", reader3.Item(0), reader3.Item(1))

                        ' Closing and reopening CON4 before each product's queries makes them
                        ' start on a freshly opened connection.
                        CON4.Close()
                        CON4.Open()


                        ' Columns 3 and 4 both receive sum(qty), and columns 5 and 6 receive the
                        ' literal zeros from this query. The running subtotals take the same four
                        ' values.
                        cmd = New OleDb.OleDbCommand("select sum(sd.qty),sum(sd.qty),0,0 from salegreenvegdetails sd where sd.productname=? and sd.accountname= ? and sd.entrydate between ? and ?", CON4)
                        cmd.Parameters.AddWithValue("?", Me.DataGridView1saleallproduct.Rows(Me.DataGridView1saleallproduct.Rows.Count - 1).Cells(2).Value)
                        cmd.Parameters.AddWithValue("?", reader.Item(0))
                        cmd.Parameters.AddWithValue("?", datefromsale.Value.Date)
                        cmd.Parameters.AddWithValue("?", datetosale.Value.Date)
                        reader4 = cmd.ExecuteReader

                        Do While reader4.Read = True
                            'Satement Of Rate
                            Me.DataGridView1saleallproduct.Rows(Me.DataGridView1saleallproduct.Rows.Count - 1).Cells(3).Value = reader4.Item(0)
                            Me.DataGridView1saleallproduct.Rows(Me.DataGridView1saleallproduct.Rows.Count - 1).Cells(4).Value = reader4.Item(1)
                            Me.DataGridView1saleallproduct.Rows(Me.DataGridView1saleallproduct.Rows.Count - 1).Cells(5).Value = reader4.Item(2)
                            Me.DataGridView1saleallproduct.Rows(Me.DataGridView1saleallproduct.Rows.Count - 1).Cells(6).Value = reader4.Item(3)
                            ' Column 7 is column 5 minus column 6; with the zeros above, it
                            ' evaluates to 0.
                            Me.DataGridView1saleallproduct.Rows(Me.DataGridView1saleallproduct.Rows.Count - 1).Cells(7).Value = Val(reader4.Item(2)) - Val(reader4.Item(3))
                            grandamount = grandamount + Val(reader4.Item(0))
                            grandtotalqty = grandtotalqty + Val(reader4.Item(1))
                            nettoalqty = nettoalqty + Val(reader4.Item(2))
                            nettotalamt = nettotalamt + Val(reader4.Item(3))
                            grandtotaldiscamt = grandtotaldiscamt + Val(Val(reader4.Item(2)) - Val(reader4.Item(3)))
                        Loop
                        ' Closed before the credit query is run on the same CON4.
                        reader4.Close()
                        'For CREDIT REPORT
                        cmd = New OleDb.OleDbCommand("select sum(saleqty),sum(salerate*saleqty) from creditnotedetail where accountname=? and productname=? and invdate between ? and ?", CON4)
                        cmd.Parameters.AddWithValue("?", reader.Item(0))
                        cmd.Parameters.AddWithValue("?", Me.DataGridView1saleallproduct.Rows(Me.DataGridView1saleallproduct.Rows.Count - 1).Cells(2).Value)
                        cmd.Parameters.AddWithValue("?", datefromsale.Value.Date)
                        cmd.Parameters.AddWithValue("?", datetosale.Value.Date)
                        reader5 = cmd.ExecuteReader

                        Do While reader5.Read = True
                            ' A SUM over no matching rows returns a single NULL row; the cells
                            ' then show 0 and the credit subtotals stay unchanged.
                            If IsDBNull(reader5.Item(0)) = True Then
                                Me.DataGridView1saleallproduct.Rows(Me.DataGridView1saleallproduct.Rows.Count - 1).Cells(8).Value = 0
                                Me.DataGridView1saleallproduct.Rows(Me.DataGridView1saleallproduct.Rows.Count - 1).Cells(9).Value = 0
                            Else
                                Me.DataGridView1saleallproduct.Rows(Me.DataGridView1saleallproduct.Rows.Count - 1).Cells(8).Value = reader5.Item(0)
                                Me.DataGridView1saleallproduct.Rows(Me.DataGridView1saleallproduct.Rows.Count - 1).Cells(9).Value = reader5.Item(1)
                                cqty = cqty + Val(reader5.Item(0))
                                camount = camount + Val(reader5.Item(1))

                            End If
                        Loop
                        reader5.Close()
                    Loop
                    reader3.Close()

                End If

            Loop
            reader.Close()

            ' The loop only writes totals when a new party begins, so the last party's "Total :"
            ' row is added here after the readers finish.
            CON3.Close()
            CON4.Close()
            Me.DataGridView1saleallproduct.Select()
            Me.DataGridView1saleallproduct.Rows.Add("", "", "Total :", Val(grandamount), Val(grandtotalqty), Val(nettoalqty), Val(nettotalamt), Val(grandtotaldiscamt), Val(cqty), Val(camount))
            Me.DataGridView1saleallproduct.Rows.Add("")
            ' Grand totals add the last party's subtotals, which were never folded in by the loop.
            ' In the example, 10 + 5 = 15. Only columns up to 7 are filled, so credit sums appear
            ' in party totals but not here.
            Me.DataGridView1saleallproduct.Rows.Add("", "", "Grand Total:", Val(Val(grandnettotalamt) + Val(grandamount)), Val(grandnettotalqty) + Val(grandtotalqty), Val(nettotalqty) + Val(nettoalqty), Val(totalnetsaleamt) + Val(nettotalamt), Val(totaldiscamt) + Val(grandtotaldiscamt))


        Catch ex As Exception
            ' Releases whatever was opened before the failure so the shared reader and both
            ' connections are not left open, then shows the error.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            If CON3 IsNot Nothing Then CON3.Close()
            If CON4 IsNot Nothing Then CON4.Close()

            MsgBox(ex.Message)
        End Try

        ' Runs after success or failure, hiding the selection panel so the grid takes focus.
        groupinfosaleabw.Hide()
        Me.DataGridView1saleallproduct.Focus()
    End Sub

    ''' <summary>
    ''' The grid stays hidden until Button1 fills it. Company name and start date are copied from
    ''' the accountwork form.
    ''' </summary>
    Private Sub salepartypro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DataGridView1saleallproduct.Hide()
        Me.TextBox1.Text = tortanix.accountwork.Labelcompany.Text
        Me.datefromsale.Text = tortanix.accountwork.DateTimePicker1start.Text

        Me.datefromsale.Focus()
        Try

            ' The party list is filled with distinct trademark values from the sales table.
            ' Button1 later matches the checked ones against account names.
            cmd = New OleDb.OleDbCommand("select distinct trademark from salegreenvegdetails order by trademark asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                Me.chkstep2partylist.Items.Add(reader.Item(0))

            Loop
            reader.Close()

        Catch ex As Exception

            MsgBox(ex.Message)
        End Try

        Try

            ' One entry per distinct product name. Each Try is separate, so a failure in the party
            ' list does not stop the product list from loading.
            cmd = New OleDb.OleDbCommand("select distinct productname from salegreenvegdetails", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True

                Me.chkproductlist.Items.Add(reader.Item(0))

            Loop
            reader.Close()

        Catch ex As Exception

            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub groupinfosaleabw_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles groupinfosaleabw.Enter

    End Sub

    ''' <summary>
    ''' Ticks or clears every party in step with the check box.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        If CheckBox1.Checked = True Then

            For x As Integer = 0 To Me.chkstep2partylist.Items.Count - 1

                Me.chkstep2partylist.SetItemChecked(x, True)

            Next


        Else

            For x As Integer = 0 To Me.chkstep2partylist.Items.Count - 1

                Me.chkstep2partylist.SetItemChecked(x, False)
            Next


        End If

    End Sub

    ''' <summary>
    ''' Ticks or clears every product. CheckBox3 below does the same to the same list.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then

            For x As Integer = 0 To Me.chkproductlist.Items.Count - 1

                Me.chkproductlist.SetItemChecked(x, True)

            Next


        Else

            For x As Integer = 0 To Me.chkproductlist.Items.Count - 1

                Me.chkproductlist.SetItemChecked(x, False)
            Next


        End If
    End Sub

    ''' <summary>
    ''' Exports the grid to a new Excel workbook. If any cell in the first grid row is orange, only
    ''' those columns are written; otherwise all columns are.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim xlApp As New Excel.ApplicationClass

        ' Excel has been created.
        Dim wBook As Excel.Workbook
        Dim wSheet As Excel.Worksheet

        wBook = xlApp.Workbooks.Add()
        wSheet = Nothing

        Try
            wSheet = wBook.ActiveSheet

            wSheet.Name = "ExportedFromDatGrid"

            ' The top row in Excel has an index 1,
            ' not 0, so I need to start the row index with 1.
            Dim dataGridRow As Integer = 1
            Dim dataGridCol As Integer = 1
            ' Set to 1 when at least one orange column exists; later loops use it to choose
            ' between all columns and only orange ones.
            Dim intcheckdg As Integer = 0
            For col As Integer = 0 To DataGridView1saleallproduct.Columns.Count - 1
                If DataGridView1saleallproduct.Rows(0).Cells(col).Style.BackColor = Color.Orange Then
                    intcheckdg = 1
                End If

            Next

            For col As Integer = 0 To DataGridView1saleallproduct.Columns.Count - 1
                If DataGridView1saleallproduct.Rows(0).Cells(col).Style.BackColor = Color.Orange Then


                    ' Headers go only into sheet row 1, so data starts at row 2.
                    If dataGridRow = 1 Then
                        wSheet.Cells(dataGridRow, dataGridCol) = Me.DataGridView1saleallproduct.Columns(col).HeaderText
                    End If

                    dataGridCol += 1
                End If
                If intcheckdg = 0 Then
                    If dataGridRow = 1 Then
                        wSheet.Cells(dataGridRow, dataGridCol) = Me.DataGridView1saleallproduct.Columns(col).HeaderText
                    End If
                    dataGridCol += 1
                End If
            Next
            ' I am done with the column header, so moving on
            ' to exporting rows.
            dataGridCol = 1
            dataGridRow += 1

            ' Every grid row is written, including the first row that holds the orange marks.
            ' Empty cells are written as "0.00" so the numeric columns have no gaps.
            For i As Integer = 0 To DataGridView1saleallproduct.Rows.Count - 1
                For j As Integer = 0 To DataGridView1saleallproduct.Columns.Count - 1
                    If DataGridView1saleallproduct.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        If Me.DataGridView1saleallproduct.Rows(i).Cells(j).Value <> Nothing Then

                            wSheet.Cells(dataGridRow, dataGridCol) = Me.DataGridView1saleallproduct.Rows(i).Cells(j).Value.ToString()
                            dataGridCol += 1
                        Else
                            wSheet.Cells(dataGridRow, dataGridCol) = "0.00"
                            dataGridCol += 1
                        End If
                    End If
                    If intcheckdg = 0 Then
                        If Me.DataGridView1saleallproduct.Rows(i).Cells(j).Value <> Nothing Then

                            wSheet.Cells(dataGridRow, dataGridCol) = Me.DataGridView1saleallproduct.Rows(i).Cells(j).Value.ToString()
                            dataGridCol += 1
                        Else
                            wSheet.Cells(dataGridRow, dataGridCol) = "0.00"
                            dataGridCol += 1
                        End If
                    End If

                Next
                dataGridCol = 1
                dataGridRow += 1
            Next

            ' The workbook is saved to the user's desktop under a fixed name each time.
            wBook.SaveAs(Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop) & "\sale Report Party Product Wise.xlsx")
            MessageBox.Show("Export Successfull- Report Name :Sale Report Party Product Wise")
        Catch noDatFa As Exception
            MessageBox.Show(noDatFa.Message)
        Finally
            ' Excel is shut down and the references dropped whether the export succeeded or not.
            xlApp.Quit()

            wBook = Nothing
            xlApp = Nothing
        End Try

    End Sub

    Private Sub DataGridView1saleallproduct_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1saleallproduct.CellContentClick

    End Sub

    ''' <summary>
    ''' Enter toggles the orange mark on the first-row cell of the current column, choosing it for
    ''' the Excel export. Sending Tab moves to the next cell, and Handled stops the usual move down.
    ''' </summary>
    Private Sub DataGridView1saleallproduct_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1saleallproduct.KeyDown
        If e.KeyCode = Keys.Enter Then
            If Me.DataGridView1saleallproduct.Rows.Count > 0 Then
                If Me.DataGridView1saleallproduct.Rows(0).Cells(Me.DataGridView1saleallproduct.CurrentCell.ColumnIndex).Style.BackColor = Color.Orange Then
                    Me.DataGridView1saleallproduct.Rows(0).Cells(Me.DataGridView1saleallproduct.CurrentCell.ColumnIndex).Style.BackColor = Color.White

                Else

                    Me.DataGridView1saleallproduct.Rows(0).Cells(Me.DataGridView1saleallproduct.CurrentCell.ColumnIndex).Style.BackColor = Color.Orange
                End If
            End If
            System.Windows.Forms.SendKeys.Send("{tab}")
            e.Handled = True
        End If
        ' Escape closes the form.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Replaces the contents of reporta with the grid. Each row stores column 0 and columns 2 to 7
    ''' plus both date texts; columns 1, 8 and 9 are not stored.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
        cmd.ExecuteNonQuery()
        For i As Integer = 0 To Me.DataGridView1saleallproduct.Rows.Count - 1

            cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9) values(?,?,?,?,?,?,?,?,?)", cnt)
            ' Appending "" turns an empty cell into an empty string, so every parameter is passed
            ' as text.
            cmd.Parameters.AddWithValue("?", Me.DataGridView1saleallproduct.Rows(i).Cells(0).Value & "")
            cmd.Parameters.AddWithValue("?", Me.DataGridView1saleallproduct.Rows(i).Cells(2).Value & "")
            cmd.Parameters.AddWithValue("?", Me.DataGridView1saleallproduct.Rows(i).Cells(3).Value & "")
            cmd.Parameters.AddWithValue("?", Me.DataGridView1saleallproduct.Rows(i).Cells(4).Value & "")
            cmd.Parameters.AddWithValue("?", Me.DataGridView1saleallproduct.Rows(i).Cells(5).Value & "")
            cmd.Parameters.AddWithValue("?", Me.DataGridView1saleallproduct.Rows(i).Cells(6).Value & "")
            cmd.Parameters.AddWithValue("?", Me.DataGridView1saleallproduct.Rows(i).Cells(7).Value & "")
            cmd.Parameters.AddWithValue("?", Me.datefromsale.Text)
            cmd.Parameters.AddWithValue("?", Me.datetosale.Text)
            cmd.ExecuteNonQuery()
        Next

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        groupinfosaleabw.Show()
    End Sub

    Private Sub datetosale_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datetosale.KeyDown

    End Sub

    Private Sub datetosale_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datetosale.ValueChanged

    End Sub

    Private Sub datefromsale_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datefromsale.KeyDown

    End Sub

    Private Sub datefromsale_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datefromsale.ValueChanged

    End Sub

    ''' <summary>
    ''' Same as CheckBox2: ticks or clears every product.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then

            For x As Integer = 0 To Me.chkproductlist.Items.Count - 1

                Me.chkproductlist.SetItemChecked(x, True)

            Next


        Else

            For x As Integer = 0 To Me.chkproductlist.Items.Count - 1

                Me.chkproductlist.SetItemChecked(x, False)
            Next


        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub

    Private Sub chkstep2partylist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkstep2partylist.SelectedIndexChanged

    End Sub

    Private Sub Groupstep2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Groupstep2.Enter

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub
End Class
