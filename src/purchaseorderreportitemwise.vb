' Builds a purchase-order report by joining purchaseentrydetailorder to productname on product
' name, filtered by an inclusive date range and one of five view types, then shows the rows in a
' grid with a running total of amounts and can export the grid to an Excel workbook on the
' desktop. On load the filter controls are filled and disabled. Choosing a view type enables its
' filter control, and Enter keys move focus from the view type to the filter and then to Button1.
' Every query reuses the form-level cmd and reader, and each reader is closed before the next
' command runs on the same connection.
Imports System.Data.OleDb
Public Class purchaseorderreportitemwise
    Dim stockvalue As Decimal
    ''' <summary>
    ''' Runs the report for the current view type, refills the grid, totals the amount column into
    ''' txtpurvalue, then hides the filter panel and hands focus to the grid.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The total is reset first so a second run does not add onto the previous result.
        txtpurvalue.Text = 0
        Dim j As Integer
        ' Clearing the rows makes each run replace the grid rather than append to it.
        DataGridView1ALLNOBATCH.Rows.Clear()
        ' View types are matched by exact text, so text that matches none of the five blocks
        ' leaves the grid empty and the total at 0.
        If cmbviewtype.Text = "SINGLE PRODUCT" Then
            If txtitemname.Text = "" Then
                MsgBox("<--- Please Select Product Name --->")
                txtitemname.Select()
                Exit Sub
            End If
            ' Both dates are formatted as MM-dd-yyyy inside # delimiters, which Access reads month
            ' first, and BETWEEN keeps rows dated on either end date. The product name goes in
            ' through the positional ? parameter rather than being joined into the text.
            cmd = New OleDbCommand("select pt.serialno,pt.productname,pt.companyname,pt.groupname,p.accountname,pt.unitname,p.batchno,p.saleqty,p.amount,p.gstper,p.invdate,p.entryno,p.mrprate,p.salerate,p.purrate from productname pt,purchaseentrydetailorder p where p.productname=pt.productname and pt.productname=? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by pt.productname asc", cnt)
            cmd.Parameters.AddWithValue("?", txtitemname.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' Grid columns 0 to 13 take the first fourteen selected fields in order, so grid
                ' column 6 holds p.batchno and column 8 holds p.amount. Reordering the select list
                ' changes what the total and the batch header read.
                DataGridView1ALLNOBATCH.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13))
            End While
            reader.Close()
        End If
        If cmbviewtype.Text = "ALL PRODUCT" Then
            ' There is no filter besides the date range, so every product with order lines in the
            ' range is listed.
            cmd = New OleDbCommand("select pt.serialno,pt.productname,pt.companyname,pt.groupname,p.accountname,pt.unitname,p.batchno,p.saleqty,p.amount,p.gstper,p.invdate,p.entryno,p.mrprate,p.salerate,p.purrate from productname pt,purchaseentrydetailorder p where p.productname=pt.productname and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by pt.productname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1ALLNOBATCH.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13))
            End While
            reader.Close()
        End If
        If cmbviewtype.Text = "COMPANY WISE" Then
            If cmbcompanyname.Text = "" Then
                MsgBox("<--- Please Select Company Name --->")
                cmbviewtype.Select()
                Exit Sub
            End If
            ' Filters on the company stored with the product in productname, not on the supplier
            ' of the order.
            cmd = New OleDbCommand("select pt.serialno,pt.productname,pt.companyname,pt.groupname,p.accountname,pt.unitname,p.batchno,p.saleqty,p.amount,p.gstper,p.invdate,p.entryno,p.mrprate,p.salerate,p.purrate from productname pt,purchaseentrydetailorder p where p.productname=pt.productname and pt.companyname=? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by pt.productname asc", cnt)
            cmd.Parameters.AddWithValue("?", cmbcompanyname.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1ALLNOBATCH.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13))

            End While
            reader.Close()
        End If
        If cmbviewtype.Text = "SUPPLIER WISE" Then
            If cmbsuppliername.Text = "" Then
                MsgBox("<--- Please Select Supplier Name --->")
                cmbviewtype.Select()
                Exit Sub
            End If
            ' Filters on p.accountname, the party named on each order line, which is matched
            ' against the list loaded from purchaseentryorder.
            cmd = New OleDbCommand("select pt.serialno,pt.productname,pt.companyname,pt.groupname,p.accountname,pt.unitname,p.batchno,p.saleqty,p.amount,p.gstper,p.invdate,p.entryno,p.mrprate,p.salerate,p.purrate from productname pt,purchaseentrydetailorder p where p.productname=pt.productname and p.accountname=? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by pt.productname asc", cnt)
            cmd.Parameters.AddWithValue("?", cmbsuppliername.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1ALLNOBATCH.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13))

            End While
            reader.Close()
        End If
        If cmbviewtype.Text = "GROUP WISE" Then
            If cmbitemgroup.Text = "" Then
                MsgBox("<--- Please Select Group Name --->")
                cmbviewtype.Select()
                Exit Sub
            End If
            ' Filters on the group stored with the product in productname.
            cmd = New OleDbCommand("select pt.serialno,pt.productname,pt.companyname,pt.groupname,p.accountname,pt.unitname,p.batchno,p.saleqty,p.amount,p.gstper,p.invdate,p.entryno,p.mrprate,p.salerate,p.purrate from productname pt,purchaseentrydetailorder p where p.productname=pt.productname and pt.groupname=? and invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# order by pt.productname asc", cnt)
            cmd.Parameters.AddWithValue("?", cmbitemgroup.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1ALLNOBATCH.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13))
            End While
            reader.Close()
        End If

        ' Val reads the leading number of each text, so amounts 120 and 80.5 give a total of
        ' "200.5", kept as text in the box.
        For j = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1
            txtpurvalue.Text = Val(txtpurvalue.Text) + Val(DataGridView1ALLNOBATCH.Rows(j).Cells(8).Value)
        Next
        reader.Close()
        ' The panel is shown again by Escape in the grid or by the link label.
        GroupBox2.Hide()
        DataGridView1ALLNOBATCH.Select()
    End Sub


    ''' <summary>
    ''' Writes the grid to a new workbook and saves it to the desktop under a fixed file name.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Excel is started before the Try, so the Finally quits it whether or not the export
        ' succeeds.
        Dim app As New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim workbook As Microsoft.Office.Interop.Excel._Workbook = app.Workbooks.Add(Type.Missing)
        Dim worksheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try
            worksheet = workbook.ActiveSheet
            worksheet.Name = "ExportedFromDatGrid"
            Dim Rowcount As Integer = 1
            Dim ColumnCount As Integer = 1
            Dim ColumnAdd As Integer = 0


            ' ColumnAdd becomes 1 if any cell of the first grid row has an orange background.
            ' Every later column test reads row 0, so an empty grid raises an error here, and the
            ' Catch shows its message.
            For j As Integer = 0 To DataGridView1ALLNOBATCH.Columns.Count - 1
                If DataGridView1ALLNOBATCH.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    ColumnAdd = 1
                End If
            Next

            ' Writes the header row. If any column is orange, only the orange columns are written.
            ' If none are orange, every column is written.
            For Col As Integer = 0 To DataGridView1ALLNOBATCH.Columns.Count - 1
                If DataGridView1ALLNOBATCH.Rows(0).Cells(Col).Style.BackColor = Color.Orange Then
                    If Rowcount = 1 Then
                        worksheet.Cells(Rowcount, ColumnCount) = DataGridView1ALLNOBATCH.Columns(Col).HeaderText
                        ColumnCount = ColumnCount + 1
                    End If
                End If

                ' This branch and the orange branch never both write in one run, because ColumnAdd
                ' is 0 only when no first-row cell is orange.
                If ColumnAdd = 0 Then
                    If Rowcount = 1 Then
                        worksheet.Cells(Rowcount, ColumnCount) = DataGridView1ALLNOBATCH.Columns(Col).HeaderText
                        ColumnCount = ColumnCount + 1
                    End If
                End If
            Next

            ColumnCount = 1
            Rowcount = Rowcount + 1

            ' Data starts on sheet row 2, and ColumnCount restarts at 1 for each grid row. With
            ' columns 1 and 8 orange, each sheet row gets exactly two cells.
            For Row As Integer = 0 To DataGridView1ALLNOBATCH.Rows.Count - 1
                For col2 As Integer = 0 To DataGridView1ALLNOBATCH.Columns.Count - 1
                    If DataGridView1ALLNOBATCH.Rows(0).Cells(col2).Style.BackColor = Color.Orange Then
                        ' A DBNull or empty value is written as "0.00", whatever the column holds,
                        ' including text columns.
                        If Not IsDBNull(DataGridView1ALLNOBATCH.Rows(Row).Cells(col2).Value) AndAlso DataGridView1ALLNOBATCH.Rows(Row).Cells(col2).Value <> Nothing Then
                            worksheet.Cells(Rowcount, ColumnCount) = DataGridView1ALLNOBATCH.Rows(Row).Cells(col2).Value.ToString
                            ColumnCount = ColumnCount + 1
                        Else
                            worksheet.Cells(Rowcount, ColumnCount) = "0.00"
                            ColumnCount = ColumnCount + 1
                        End If
                    End If
                    If ColumnAdd = 0 Then
                        If Not IsDBNull(DataGridView1ALLNOBATCH.Rows(Row).Cells(col2).Value) AndAlso DataGridView1ALLNOBATCH.Rows(Row).Cells(col2).Value <> Nothing Then
                            worksheet.Cells(Rowcount, ColumnCount) = DataGridView1ALLNOBATCH.Rows(Row).Cells(col2).Value.ToString
                            ColumnCount = ColumnCount + 1
                        Else
                            worksheet.Cells(Rowcount, ColumnCount) = "0.00"
                            ColumnCount = ColumnCount + 1
                        End If
                    End If
                Next
                ColumnCount = 1
                Rowcount = Rowcount + 1
            Next
            ' The path joins the desktop folder with a fixed name, so every export goes to the
            ' same file.
            workbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\All Product Wise Stock Report With out Batch.xlsx")
            MessageBox.Show("Export Successful ---> ' DESKTOP '")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Quitting in the Finally keeps the Excel process from outliving this handler when
            ' SaveAs or a cell write throws.
            app.Quit()
            workbook = Nothing
            app = Nothing
        End Try

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The check box only toggles whether RichTextBox1 is visible. No text is written to it
        ' here.
        If CheckBox1.Checked = True Then
            RichTextBox1.Show()
        Else
            RichTextBox1.Hide()

        End If
    End Sub

    ''' <summary>
    ''' Disables all filter inputs, then fills the company, group and supplier lists and sets the
    ''' batch column header from the database.
    ''' </summary>
    Private Sub stockreportbatchwise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbsuppliername.Enabled = False
        cmbitemgroup.Enabled = False
        cmbcompanyname.Enabled = False
        txtitemname.Enabled = False
        RichTextBox1.Hide()
        Try
            ' Only accounts whose accgroup equals this exact literal are offered as companies.
            cmd = New OleDbCommand("select accname from accountnameentry where accgroup='COMPANY-SUNDRY CRE' order by accname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                cmbcompanyname.Items.Add(reader.Item(0))
            End While

            reader.Close()
            cmd = New OleDbCommand("select groupname from productgroup order by groupname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                cmbitemgroup.Items.Add(reader.Item(0))
            End While
            reader.Close()

            ' DISTINCT keeps a supplier that appears on many orders from being listed more than
            ' once.
            cmd = New OleDbCommand("select distinct accountname from purchaseentryorder order by accountname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                cmbsuppliername.Items.Add(reader.Item(0))
            End While

            reader.Close()
            ' Each row read overwrites column 6's header, so the last row wins. With no rows, the
            ' designer header stays.
            cmd = New OleDbCommand("select batchname from salessetup", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1ALLNOBATCH.Columns(6).HeaderText = reader.Item(0)
            End While
            reader.Close()
        Catch ex As Exception
            ' One failed query skips all later loads in this block, but focus still moves to the
            ' from-date picker.
            MsgBox(ex.Message)

        End Try
        DateTimePicker1from.Select()
    End Sub

    Private Sub DataGridView1ALLNOBATCH_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1ALLNOBATCH.CellContentClick

    End Sub

    Private Sub DataGridView1ALLNOBATCH_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1ALLNOBATCH.KeyDown
        ' Escape brings back the filter panel hidden by Button1 and returns focus to the view-type
        ' combo.
        If e.KeyCode = Keys.Escape Then
            GroupBox2.Show()
            cmbviewtype.Select()
        Else

        End If
    End Sub

    Private Sub ComboBox1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbviewtype.GotFocus
        ' Opening the list on focus lets the user pick a view type with the arrow keys straight
        ' away.
        cmbviewtype.DroppedDown = True
    End Sub
    Private Sub ComboBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbviewtype.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' "ALL PRODUCT" and "SINGLE PRODUCT" are compared here. Enter moves focus to the company combo
            ' for any other text.
            If cmbviewtype.Text = "ALL PRODUCT" Then
                ' Select only moves focus to Button1. The report runs when the button itself is
                ' activated.
                cmbcompanyname.Enabled = False
                Button1.Select()
                Exit Sub
            ElseIf cmbviewtype.Text = "SINGLE PRODUCT" Then
                ' txtitemname is enabled by the selection handler, not here, so reaching it this
                ' way relies on SINGLE PRODUCT having been chosen from the list.
                txtitemname.Select()
                Exit Sub
            Else
                cmbcompanyname.Enabled = True
                cmbcompanyname.Select()
            End If
        ElseIf e.KeyCode = Keys.Escape Then
            ' Escape on the view-type combo closes the whole form.
            Me.Close()
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbviewtype.SelectedIndexChanged
        ' Each selection of GROUP WISE replaces the list filled at load with the distinct group
        ' names.
        If cmbviewtype.Text = "GROUP WISE" Then
            ' Controls enabled in this handler are not disabled again when the view type changes.
            ' An earlier filter stays editable, but Button1 reads only the filter that belongs to
            ' the current type.
            cmbitemgroup.Enabled = True
            cmbitemgroup.Items.Clear()

            ' Group names come from the products themselves, so a group with no products is not
            ' offered.
            cmd = New OleDbCommand("select distinct groupname from productname order by groupname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True
                cmbitemgroup.Items.Add(reader.Item(0))
            End While
            reader.Close()
            cmbitemgroup.Select()
        End If
        If cmbviewtype.Text = "SUPPLIER WISE" Then
            ' Supplier names were loaded once at form load. Enabling the combo does not refresh
            ' them.
            cmbsuppliername.Enabled = True
            cmbsuppliername.Select()
        End If
        If cmbviewtype.Text = "COMPANY WISE" Then
            cmbcompanyname.Enabled = True
            cmbcompanyname.Select()
        End If
        If cmbviewtype.Text = "SINGLE PRODUCT" Then
            txtitemname.Enabled = True
            txtitemname.Select()
        End If

    End Sub

    Private Sub ComboBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbcompanyname.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter on the company combo moves focus to Button1 so the next key press can run the
            ' report.
            Button1.Select()
        End If
    End Sub
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbcompanyname.SelectedIndexChanged

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        GroupBox2.Show()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

    End Sub

    ''' <summary>
    ''' Escape returns to the view type. Enter opens the product picker when the box is empty and
    ''' otherwise moves focus to Button1. Backspace always opens the picker.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtitemname.KeyDown
        If e.KeyCode = Keys.Escape Then
            cmbviewtype.Select()

        ElseIf e.KeyCode = Keys.Enter Then
            If txtitemname.Text = "" Then
                ' The picker is an owned form, so it stays above this form. Its label is set to
                ' "PURORDER" before it is shown.
                Dim H1 As New inventoryproductlistbatchwise
                AddOwnedForm(H1)
                H1.lblopentype.Text = "PURORDER"
                H1.Show()
                ' The picker's grid is bound after Show to the "stockentry" table of ds, and its
                ' first column is widened to 400 pixels.
                H1.DataGridView1.DataSource = ds.Tables("stockentry")
                H1.DataGridView1.Columns(0).Width = 400
                ' sign is reset to 0 each time a picker is opened from this box.
                sign = 0
            Else
                ' Exit Sub stops Enter with a filled box from also reaching the picker code.
                Button1.Select()
                Exit Sub
            End If

        ElseIf e.KeyCode = Keys.Back Then
            ' Backspace opens a new picker even if the box already has text, and each press
            ' creates another owned instance.
            Dim H2 As New inventoryproductlistbatchwise
            AddOwnedForm(H2)
            H2.lblopentype.Text = "PURORDER"
            H2.Show()
            H2.DataGridView1.DataSource = ds.Tables("stockentry")
            H2.DataGridView1.Columns(0).Width = 400
            sign = 0
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtitemname.TextChanged

    End Sub

    Private Sub cmbprodutgroup_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbsuppliername.SelectedIndexChanged

    End Sub
End Class
