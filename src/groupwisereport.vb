''' <summary>
''' A sales report form that totals wholesale sale lines over a date range, either for one item
''' group or for one party across one or all groups. The load handler fills the group and party
''' combo boxes, and the radio buttons decide which of those are enabled. Button1 then fills the
''' item grid with per-product sums and the side grid with per-group sums, running one query per
''' grid row through the shared cmd, reader and cnt. The filled grids feed the later steps: the
''' print button copies item rows into the reporta table, the export buttons write either grid to an
''' Excel file, and clicking or keying in the item grid lists the party's individual sale lines.
''' </summary>
Public Class groupwisereport
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Close()
    End Sub

    Private Sub groupwisereport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The three result panels and grids stay hidden until Button1 builds a report. All three
        ' combos stay disabled until a radio button's CheckedChanged handler enables the ones its
        ' mode uses.
        GroupBox3.Hide()
        GroupBox2.Hide()
        DataGridView1saleentry.Hide()
        DataGridView1item.Hide()
        DataGridView1.Hide()
        cmbpartyname.Enabled = False
        cmbitemgroup.Enabled = False
        cmbsinglegroup.Enabled = False
        ' Both group combos get the same distinct group list, so the group chosen in either mode
        ' is a name that exists in productname. The shared connection cnt must already be open
        ' when the form loads.
        cmd = New OleDb.OleDbCommand("select distinct groupname from productname order by groupname asc", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            cmbitemgroup.Items.Add(reader.Item(0))
            cmbsinglegroup.Items.Add(reader.Item(0))
        Loop
        ' The shared reader is closed before cmd is reassigned, so only one reader is open on cnt
        ' at a time; every query in this form keeps to that order.
        reader.Close()
        cmd = New OleDb.OleDbCommand("select accname from accountnameentry order by accname asc", cnt)
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            cmbpartyname.Items.Add(reader.Item(0))
        Loop
        reader.Close()
        ' Focus starts on the from-date picker, the first stop in the Enter-to-Tab chain set up by
        ' the KeyDown handlers below.
        datefromsale.Select()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GroupBox3.Show()
        DataGridView1saleentry.Show()
        DataGridView1item.Show()
        DataGridView1.Show()
        GroupBox2.Show()
        GroupBox1.Hide()
        DataGridView1item.Select()
        ' The item grid is cleared here for every mode. DataGridView1 is cleared inside each
        ' branch instead. If neither radio button is checked, no branch runs and the item grid
        ' stays empty.
        DataGridView1item.Rows.Clear()
        ' Assigning the integer 0 to a Text property stores the string "0".
        txtdramt.Text = 0
        Label3.Text = datefromsale.Text & " To " & datetosale.Text

        If RadioButton1.Checked = True Then
            ' Group mode lists every product in the chosen group, including products with no sales
            ' in the range; those rows keep their six zero totals.
            cmd = New OleDb.OleDbCommand("select productname,serialno,companyname,saletax,hsncode from productname where groupname=? order by productname asc", cnt)
            cmd.Parameters.AddWithValue("@groupname", cmbitemgroup.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' Item grid layout: 0 group, 1 product, 2 serial number, 3 company, 4 sale tax, 5
                ' HSN code, then six totals. Cells 6 to 11 hold quantity, free quantity, amount,
                ' discount, GST amount and net amount, in that order. Cell 1 is the key for the
                ' per-product queries below.
                DataGridView1item.Rows.Add(cmbitemgroup.Text, reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), 0, 0, 0, 0, 0, 0)
            Loop
            reader.Close()


            Try
                Dim i As Integer
                For i = 0 To DataGridView1item.Rows.Count - 1


                    ' Dates go into the SQL as #MM-dd-yyyy# literals, which the Access database
                    ' engine always reads month first, so the pickers' locale never shifts the
                    ' range. BETWEEN includes both end dates. The last column sums the stored net
                    ' amount of each line.
                    cmd = New OleDb.OleDbCommand("select sum(saleqty),sum(salefree),sum(amount),sum(totaldis),sum(gstamt),sum(netamt) from salewhosaledetail where productname=? and invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "#", cnt)
                    ' Only the product is a parameter. The dates are built into the SQL text, so
                    ' each product needs a new command object.
                    cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1item.Rows(i).Cells(1).Value))

                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        ' A SUM query with no matching rows still returns one row, with all
                        ' columns NULL. Only column 0 is tested, and all six cells are then set to
                        ' 0. Example: a product unsold between the two dates shows 0 in cells 6 to
                        ' 11 rather than an empty cell.
                        If IsDBNull(reader.Item(0)) = True Then
                            DataGridView1item.Rows(i).Cells(6).Value = 0
                            DataGridView1item.Rows(i).Cells(7).Value = 0
                            DataGridView1item.Rows(i).Cells(8).Value = 0
                            DataGridView1item.Rows(i).Cells(9).Value = 0
                            DataGridView1item.Rows(i).Cells(10).Value = 0
                            DataGridView1item.Rows(i).Cells(11).Value = 0


                        Else
                            DataGridView1item.Rows(i).Cells(6).Value = reader.Item(0)
                            DataGridView1item.Rows(i).Cells(7).Value = reader.Item(1)
                            DataGridView1item.Rows(i).Cells(8).Value = reader.Item(2)
                            DataGridView1item.Rows(i).Cells(9).Value = reader.Item(3)
                            DataGridView1item.Rows(i).Cells(10).Value = reader.Item(4)
                            DataGridView1item.Rows(i).Cells(11).Value = reader.Item(5)
                        End If
                    Loop
                    reader.Close()
                Next

                DataGridView1.Rows.Clear()
                ' The side grid gets a single row named from cmbitemgroup.
                DataGridView1.Rows.Add(cmbitemgroup.Text, 0, 0)
                Dim ij As Integer
                ' With only one row in the side grid, this loop runs once. The same loop shape
                ' serves the all-groups branch, where there are many rows.
                For ij = 0 To DataGridView1.Rows.Count - 1

                    ' This joins sale lines to products by name so that the amount and quantity
                    ' can be summed per group. It covers every product in the group, so it matches
                    ' the sum of cells 8 and 6 in the item grid.
                    cmd = New OleDb.OleDbCommand("select sum(sa.amount),sum(sa.saleqty) from salewhosaledetail sa,productname pr where pr.productname=sa.productname and pr.groupname=? and sa.invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "#", cnt)
                    cmd.Parameters.AddWithValue("@groupname", Convert.ToString(DataGridView1.Rows(ij).Cells(0).Value))

                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        If IsDBNull(reader.Item(0)) = True Then
                            DataGridView1.Rows(ij).Cells(1).Value = 0
                            DataGridView1.Rows(ij).Cells(2).Value = 0

                        Else
                            DataGridView1.Rows(ij).Cells(1).Value = reader.Item(0)
                            DataGridView1.Rows(ij).Cells(2).Value = reader.Item(1)
                        End If
                    Loop
                    reader.Close()
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        ' The party mode splits on the exact combo text "All Group", which the radio handlers
        ' place in cmbsinglegroup. Any other text is treated as a group name by the branch below.
        If RadioButton2.Checked = True And cmbsinglegroup.Text = "All Group" Then
            ' Label8 holds the party name. The CellClick and KeyUp handlers later read it to list
            ' that party's sale lines, so it must be set before those handlers can return rows.
            Label8.Text = cmbpartyname.Text
            ' DISTINCT over a join with the sale lines keeps only products this party bought in
            ' the range, with one row per product however many invoices it appears on.
            cmd = New OleDb.OleDbCommand("select distinct p.groupname,p.productname,p.serialno,p.companyname,p.saletax,p.HSNCODE from productname p,salewhosaledetail s where p.productname=s.productname and s.accountname=? and invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# order by p.productname asc", cnt)
            cmd.Parameters.AddWithValue("@accountname", cmbpartyname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                DataGridView1item.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), 0, 0, 0, 0, 0, 0)
            Loop
            reader.Close()
            Try
                Dim i As Integer
                For i = 0 To DataGridView1item.Rows.Count - 1


                    ' This adds the party filter to the per-product sums, so the totals cover only
                    ' this account's sales and not every buyer of the product.
                    cmd = New OleDb.OleDbCommand("select sum(saleqty),sum(salefree),sum(amount),sum(totaldis),sum(gstamt),sum(netamt) from salewhosaledetail where productname=? and accountname=? and invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "#", cnt)
                    cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1item.Rows(i).Cells(1).Value))
                    cmd.Parameters.AddWithValue("@accountname", cmbpartyname.Text)

                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        If IsDBNull(reader.Item(0)) = True Then
                            DataGridView1item.Rows(i).Cells(6).Value = 0
                            DataGridView1item.Rows(i).Cells(7).Value = 0
                            DataGridView1item.Rows(i).Cells(8).Value = 0
                            DataGridView1item.Rows(i).Cells(9).Value = 0
                            DataGridView1item.Rows(i).Cells(10).Value = 0
                            DataGridView1item.Rows(i).Cells(11).Value = 0
                        Else
                            DataGridView1item.Rows(i).Cells(6).Value = reader.Item(0)
                            DataGridView1item.Rows(i).Cells(7).Value = reader.Item(1)
                            DataGridView1item.Rows(i).Cells(8).Value = reader.Item(2)
                            DataGridView1item.Rows(i).Cells(9).Value = reader.Item(3)
                            DataGridView1item.Rows(i).Cells(10).Value = reader.Item(4)
                            DataGridView1item.Rows(i).Cells(11).Value = reader.Item(5)
                        End If
                    Loop
                    reader.Close()
                Next

                DataGridView1.Rows.Clear()

                ' The side grid lists every group in productname, not just the groups the party
                ' bought from. Groups with no matching sales end up with 0 amount and 0 quantity
                ' through the NULL check below.
                cmd = New OleDb.OleDbCommand("select distinct groupname from productname order by groupname asc", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    DataGridView1.Rows.Add(reader.Item(0), 0, 0)
                Loop
                reader.Close()
                Dim ij As Integer
                For ij = 0 To DataGridView1.Rows.Count - 1

                    ' The per-group sums take both the group and the party. Example: a party with
                    ' sales only in group A gets real figures on row A and zeros on every other
                    ' row.
                    cmd = New OleDb.OleDbCommand("select sum(sa.amount),sum(sa.saleqty) from salewhosaledetail sa,productname pr where pr.productname=sa.productname and pr.groupname=? and sa.accountname=? and sa.invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "#", cnt)
                    cmd.Parameters.AddWithValue("@groupname", Convert.ToString(DataGridView1.Rows(ij).Cells(0).Value))
                    cmd.Parameters.AddWithValue("@accountname", cmbpartyname.Text)

                    reader = cmd.ExecuteReader
                    Do While reader.Read = True
                        If IsDBNull(reader.Item(0)) = True Then
                            DataGridView1.Rows(ij).Cells(1).Value = 0
                            DataGridView1.Rows(ij).Cells(2).Value = 0

                        Else
                            DataGridView1.Rows(ij).Cells(1).Value = reader.Item(0)
                            DataGridView1.Rows(ij).Cells(2).Value = reader.Item(1)
                        End If
                    Loop
                    reader.Close()
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

        '--------
        If RadioButton2.Checked = True And cmbsinglegroup.Text <> "All Group" Then
            ' This works like the all-groups query but with a second filter on the chosen group.
            ' The parameters are positional, so the account must be added before the group to
            ' match the two ? marks in order.
            cmd = New OleDb.OleDbCommand("select distinct p.groupname,p.productname,p.serialno,p.companyname,p.saletax,p.HSNCODE from productname p,salewhosaledetail s where p.productname=s.productname and s.accountname=? and p.groupname=? and invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "# order by p.productname asc", cnt)
            cmd.Parameters.AddWithValue("@accountname", cmbpartyname.Text)
            cmd.Parameters.AddWithValue("@groupname", cmbsinglegroup.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' Only the six descriptive cells are passed here. The total cells are filled by
                ' the loop below for each row that the query returns.
                DataGridView1item.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5))
            Loop
            reader.Close()

            Dim kk As Integer
            For kk = 0 To DataGridView1item.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select sum(saleqty),sum(salefree),sum(amount),sum(totaldis),sum(gstamt),sum(netamt) from salewhosaledetail where productname=? and accountname=? and invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("@productname", Convert.ToString(DataGridView1item.Rows(kk).Cells(1).Value))
                cmd.Parameters.AddWithValue("@accountname", cmbpartyname.Text)

                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    If IsDBNull(reader.Item(0)) = True Then
                        DataGridView1item.Rows(kk).Cells(6).Value = 0
                        DataGridView1item.Rows(kk).Cells(7).Value = 0
                        DataGridView1item.Rows(kk).Cells(8).Value = 0
                        DataGridView1item.Rows(kk).Cells(9).Value = 0
                        DataGridView1item.Rows(kk).Cells(10).Value = 0
                        DataGridView1item.Rows(kk).Cells(11).Value = 0
                    Else
                        DataGridView1item.Rows(kk).Cells(6).Value = reader.Item(0)
                        DataGridView1item.Rows(kk).Cells(7).Value = reader.Item(1)
                        DataGridView1item.Rows(kk).Cells(8).Value = reader.Item(2)
                        DataGridView1item.Rows(kk).Cells(9).Value = reader.Item(3)
                        DataGridView1item.Rows(kk).Cells(10).Value = reader.Item(4)
                        DataGridView1item.Rows(kk).Cells(11).Value = reader.Item(5)
                    End If
                Loop
                reader.Close()
            Next


            DataGridView1.Rows.Clear()

            ' The side grid gets one row for the chosen group, which the loop then fills with the
            ' party's amount and quantity for that group.
            DataGridView1.Rows.Add(cmbsinglegroup.Text, 0, 0)

            Dim ij As Integer
            For ij = 0 To DataGridView1.Rows.Count - 1

                cmd = New OleDb.OleDbCommand("select sum(sa.amount),sum(sa.saleqty) from salewhosaledetail sa,productname pr where pr.productname=sa.productname and pr.groupname=? and sa.accountname=? and sa.invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("@groupname", Convert.ToString(DataGridView1.Rows(ij).Cells(0).Value))
                cmd.Parameters.AddWithValue("@accountname", cmbpartyname.Text)

                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    If IsDBNull(reader.Item(0)) = True Then
                        DataGridView1.Rows(ij).Cells(1).Value = 0
                        DataGridView1.Rows(ij).Cells(2).Value = 0

                    Else
                        DataGridView1.Rows(ij).Cells(1).Value = reader.Item(0)
                        DataGridView1.Rows(ij).Cells(2).Value = reader.Item(1)
                    End If
                Loop
                reader.Close()
            Next
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Group mode enables only the group combo and blanks the party-mode combos. Their text
        ' would otherwise still satisfy the "All Group" test in Button1.
        If RadioButton1.Checked = True Then
            cmbitemgroup.Enabled = True
            cmbpartyname.Enabled = False
            cmbpartyname.Text = ""
            cmbsinglegroup.Text = ""
            cmbsinglegroup.Enabled = False
        Else
            cmbitemgroup.Enabled = False
            cmbpartyname.Enabled = True
            cmbsinglegroup.Enabled = True
            ' Switching the other radio button on also unchecks this one, so this branch and
            ' RadioButton2's handler both run. Both leave the combos in the same party-mode state.
            cmbsinglegroup.Text = "All Group"
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            cmbpartyname.Enabled = True
            cmbsinglegroup.Enabled = True
            cmbsinglegroup.Text = "All Group"
            cmbitemgroup.Enabled = False
            ' Blanking the group combo here stops a group picked earlier from showing while party
            ' mode is active.
            cmbitemgroup.Text = ""
        Else
            cmbpartyname.Enabled = False
            cmbsinglegroup.Enabled = False
            cmbitemgroup.Enabled = True
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' This shows GroupBox1 again after Button1 hid it, so a new range or mode can be chosen
        ' and Button1 pressed again.
        GroupBox1.Show()
        datefromsale.Select()
    End Sub

    Private Sub datefromsale_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datefromsale.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter is turned into a Tab keystroke, which moves focus to the next control in tab
            ' order. The same pattern runs on the other pickers, radio buttons and the group
            ' combo.
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub datefromsale_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datefromsale.ValueChanged

    End Sub

    Private Sub datetosale_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datetosale.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub datetosale_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datetosale.ValueChanged

    End Sub

    Private Sub RadioButton1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RadioButton1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub RadioButton2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RadioButton2.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbsinglegroup_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbsinglegroup.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbsinglegroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbsinglegroup.SelectedIndexChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' reporta is emptied before it is filled, so it only ever holds the rows of the latest
            ' print. Each item-grid row becomes one reporta row.
            cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()
            Dim i As Integer
            For i = 0 To DataGridView1item.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9) values(?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("@r1", accountwork.Labelcompany.Text)
                cmd.Parameters.AddWithValue("@r2", accountwork.Labeladdress1.Text)
                cmd.Parameters.AddWithValue("@r3", accountwork.Labeladdress1.Text)
                cmd.Parameters.AddWithValue("@r4", accountwork.Labelmobileno.Text)
                ' r1 to r5 repeat the heading fields on every row: the company details read from
                ' accountwork's labels and the period text from the two pickers.
                cmd.Parameters.AddWithValue("@r5", datefromsale.Text & " TO " & datetosale.Text)
                ' r6 to r9 take the group, product, quantity (cell 6) and amount (cell 8).
                ' Convert.ToString turns an empty cell into an empty string rather than failing.
                cmd.Parameters.AddWithValue("@r6", Convert.ToString(DataGridView1item.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("@r7", Convert.ToString(DataGridView1item.Rows(i).Cells(1).Value))
                cmd.Parameters.AddWithValue("@r8", Convert.ToString(DataGridView1item.Rows(i).Cells(6).Value))
                cmd.Parameters.AddWithValue("@r9", Convert.ToString(DataGridView1item.Rows(i).Cells(8).Value))
                cmd.ExecuteNonQuery()
            Next
            ' The report name is placed in printshow's label before the form is shown, which is
            ' how the choice of report reaches that form. AddOwnedForm keeps printshow above this
            ' form and closes it along with this form.
            printshow.Label1printshow.Text = "salereportitemgroup"
            AddOwnedForm(printshow)
            printshow.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' This starts a new Excel instance through COM interop and adds a blank workbook. The
        ' Finally block calls Quit, so that instance is shut down on both success and error.
        Dim xcelapp As New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim xcelappworkbok As Microsoft.Office.Interop.Excel.Workbook = xcelapp.Workbooks.Add
        Dim xcelwrksheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing


        Try

            xcelwrksheet = xcelappworkbok.ActiveSheet()
            xcelwrksheet.Name = "ExportedFromDatGrid"

            Dim Col = 1
            Dim Row = 1
            Dim orangeFlag As Integer = 0
            Dim iHeadCnt, iCol, iRowCnt As Integer
            For iHeadCnt = 0 To DataGridView1item.Columns.Count - 1
                ' Row 0 decides which columns are exported. If any of its cells has an orange back
                ' colour, only the orange columns are written; otherwise every column is written.
                ' The same row-0 test is applied to every data row. With no rows, Rows(0) throws
                ' and the Catch shows the message.
                If DataGridView1item.Rows(0).Cells(iHeadCnt).Style.BackColor = Color.Orange Then
                    orangeFlag = 1

                End If
            Next

            For iCol = 0 To DataGridView1item.Columns.Count - 1
                ' A column can pass at most one of the two tests, because orangeFlag is 1 whenever
                ' any column is orange. Each column therefore moves Col on at most once. Example:
                ' 12 columns and none orange gives headers in Excel columns 1 to 12.
                If DataGridView1item.Rows(0).Cells(iCol).Style.BackColor = Color.Orange Then
                    If Row = 1 Then
                        xcelwrksheet.Cells(Row, Col) = DataGridView1item.Columns(iCol).HeaderText
                    End If
                    Col += 1

                End If
                If orangeFlag = 0 Then
                    If Row = 1 Then
                        xcelwrksheet.Cells(Row, Col) = DataGridView1item.Columns(iCol).HeaderText
                    End If
                    Col += 1
                End If
            Next
            Col = 1
            Row += 1
            For iRowCnt = 0 To DataGridView1item.Rows.Count - 1
                For iCol = 0 To DataGridView1item.Columns.Count - 1
                    If DataGridView1item.Rows(0).Cells(iCol).Style.BackColor = Color.Orange Then
                        ' This is a late-bound comparison with Nothing. An empty cell, and by
                        ' Visual Basic's rules also a value such as 0 or an empty string, is
                        ' written as the text "0.00". Every other value is written using its
                        ' ToString text.
                        If DataGridView1item.Rows(iRowCnt).Cells(iCol).Value <> Nothing Then
                            xcelwrksheet.Cells(Row, Col) = DataGridView1item.Rows(iRowCnt).Cells(iCol).Value.ToString
                            Col += 1
                        Else
                            xcelwrksheet.Cells(Row, Col) = "0.00"
                            Col += 1
                        End If

                    End If
                    If orangeFlag = 0 Then
                        If DataGridView1item.Rows(iRowCnt).Cells(iCol).Value <> Nothing Then
                            xcelwrksheet.Cells(Row, Col) = DataGridView1item.Rows(iRowCnt).Cells(iCol).Value.ToString
                            Col += 1
                        Else
                            xcelwrksheet.Cells(Row, Col) = "0.00"
                            Col += 1
                        End If
                    End If
                Next
                Col = 1
                Row += 1
            Next
            ' The file always goes to the current user's Desktop under a fixed name.
            xcelappworkbok.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\" & "group_item_report.xlsx")
            MessageBox.Show("Export Successfull")

        Catch ex As Exception
            MessageBox.Show(ex.Message)


        Finally
            xcelapp.Quit()
            ' The interop references are only cleared here. Quit above is what ends the Excel
            ' instance.
            xcelappworkbok = Nothing
            xcelapp = Nothing
        End Try

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' This is the same export as Button4, applied to the three-column group grid and saved
        ' under its own file name. The same row-0 colour rule and the same handling of empty cells
        ' apply.
        Dim xcelapp As New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim xcelappworkbok As Microsoft.Office.Interop.Excel.Workbook = xcelapp.Workbooks.Add
        Dim xcelwrksheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing


        Try

            xcelwrksheet = xcelappworkbok.ActiveSheet()
            xcelwrksheet.Name = "ExportedFromDatGrid"

            Dim Col = 1
            Dim Row = 1
            Dim orangeFlag As Integer = 0
            Dim iHeadCnt, iCol, iRowCnt As Integer
            For iHeadCnt = 0 To DataGridView1.Columns.Count - 1
                ' The group grid takes its orange-column choice from its first row, as the item
                ' export does. An empty group grid ends in the Catch message.
                If DataGridView1.Rows(0).Cells(iHeadCnt).Style.BackColor = Color.Orange Then
                    orangeFlag = 1

                End If
            Next

            For iCol = 0 To DataGridView1.Columns.Count - 1
                If DataGridView1.Rows(0).Cells(iCol).Style.BackColor = Color.Orange Then
                    If Row = 1 Then
                        xcelwrksheet.Cells(Row, Col) = DataGridView1.Columns(iCol).HeaderText
                    End If
                    Col += 1

                End If
                If orangeFlag = 0 Then
                    If Row = 1 Then
                        xcelwrksheet.Cells(Row, Col) = DataGridView1.Columns(iCol).HeaderText
                    End If
                    Col += 1
                End If
            Next
            Col = 1
            Row += 1
            For iRowCnt = 0 To DataGridView1.Rows.Count - 1
                For iCol = 0 To DataGridView1.Columns.Count - 1
                    If DataGridView1.Rows(0).Cells(iCol).Style.BackColor = Color.Orange Then
                        ' Cells holding 0, which the NULL checks in Button1 write for groups with
                        ' no sales, are exported as "0.00" through the same late-bound comparison.
                        If DataGridView1.Rows(iRowCnt).Cells(iCol).Value <> Nothing Then
                            xcelwrksheet.Cells(Row, Col) = DataGridView1.Rows(iRowCnt).Cells(iCol).Value.ToString
                            Col += 1
                        Else
                            xcelwrksheet.Cells(Row, Col) = "0.00"
                            Col += 1
                        End If

                    End If
                    If orangeFlag = 0 Then
                        If DataGridView1.Rows(iRowCnt).Cells(iCol).Value <> Nothing Then
                            xcelwrksheet.Cells(Row, Col) = DataGridView1.Rows(iRowCnt).Cells(iCol).Value.ToString
                            Col += 1
                        Else
                            xcelwrksheet.Cells(Row, Col) = "0.00"
                            Col += 1
                        End If
                    End If
                Next
                Col = 1
                Row += 1
            Next
            xcelappworkbok.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\" & "group_report.xlsx")
            MessageBox.Show("Export Successfull")

        Catch ex As Exception
            MessageBox.Show(ex.Message)


        Finally
            xcelapp.Quit()
            xcelappworkbok = Nothing
            xcelapp = Nothing
        End Try
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click

    End Sub

    Private Sub DataGridView1item_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1item.CellClick
        Try
            DataGridView1saleentry.Rows.Clear()

            Dim wexprydate As Date
            ' This loads every sale line for the party in Label8 within the date range. The result
            ' depends only on Label8 and the dates, not on which cell was clicked. The literal 0
            ' fills one grid column, and gstper and totaldis each appear twice so that the 20
            ' values line up with the sale-entry grid's columns.
            cmd = New OleDb.OleDbCommand("select productname,batchno,mrprate,salerate,saleqty,salefree,gstper,totaldis,gstper,amount,expirydate,itemnotes,0,netrate,netamt,itemscheme,actualrate,totaldis,gstamt,entryno from salewhosaledetail where accountname=? and invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@accountname", Label8.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' The expiry date is read into a Date so it can be shown as month and year.
                ' Example: a stored 15 March of a given year shows as 03/ followed by that year. A
                ' NULL expiry cannot convert to Date, so it ends in the Catch.
                wexprydate = reader.Item(10)
                DataGridView1saleentry.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), wexprydate.ToString("MM/yyyy"), reader.Item(11), reader.Item(12), reader.Item(13), reader.Item(14), reader.Item(15), reader.Item(16), reader.Item(17), reader.Item(18), reader.Item(19))
            Loop
            reader.Close()
        Catch ex As Exception
            ' After a failure the shared reader may still be open. Closing it here lets the next
            ' query on cnt run.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView1item_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1item.CellContentClick

    End Sub

    Private Sub DataGridView1item_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1item.KeyUp
        Try
            DataGridView1saleentry.Rows.Clear()

            Dim wexprydate As Date
            ' This repeats the CellClick query, so moving through the item grid with the keyboard
            ' refreshes the sale lines the same way a mouse click does. Any key release triggers
            ' the reload.
            cmd = New OleDb.OleDbCommand("select productname,batchno,mrprate,salerate,saleqty,salefree,gstper,totaldis,gstper,amount,expirydate,itemnotes,0,netrate,netamt,itemscheme,actualrate,totaldis,gstamt,entryno from salewhosaledetail where accountname=? and invdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("@accountname", Label8.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                wexprydate = reader.Item(10)
                DataGridView1saleentry.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), wexprydate.ToString("MM/yyyy"), reader.Item(11), reader.Item(12), reader.Item(13), reader.Item(14), reader.Item(15), reader.Item(16), reader.Item(17), reader.Item(18), reader.Item(19))
            Loop
            reader.Close()
        Catch ex As Exception
            ' As in CellClick, the reader is closed on error before the message is shown.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
