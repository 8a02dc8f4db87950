' Builds a per-product sales summary for a date range from two detail tables: salewhosaledetail
' for regular sales and salewholsaleestmatedetail for estimates. The user picks a report type
' (COMPANY, GROUP or ALL), a party, and products ticked in a checklist, moving between fields with
' Enter. Button1 then fills the grid and the footer totals and switches from the filter panel to
' the result panels. Clicking or moving through grid rows lists the matching invoice lines,
' Button4 exports the grid to Excel, and Button2 copies it into the reporta table for printing.
' Every handler uses the shared cmd, reader and cnt objects, and each reader is closed before the
' next command runs.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Interop.Excel.XlRgbColor
Public Class saleitemwisesummary
    ''' <summary>
    ''' Sums from salewhosaledetail for the product row being filled in Button1_Click. They are
    ''' overwritten for each product, and set to zero when the SUM query returns nulls.
    ''' </summary>
    Dim purqty As Decimal
    Dim purfree As Decimal
    Dim purestqty As Decimal
    Dim purestfree As Decimal
    Dim totalamt As Decimal
    Dim disamt As Decimal
    Dim taxable As Decimal
    Dim cessamt As Decimal
    Dim taxamt As Decimal
    Dim netamt As Decimal
    ''' <summary>
    ''' The same sums taken from salewholsaleestmatedetail. When the estimate checkbox is ticked
    ''' they are added to the regular figures already in the grid row.
    ''' </summary>
    Dim totalamtest As Decimal
    Dim disamtest As Decimal
    Dim taxableest As Decimal
    Dim cessamtest As Decimal
    Dim taxamtest As Decimal
    Dim netamtest As Decimal
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Starts on the filter panel with the result panels hidden and both sources ticked. It fills
    ''' the party combo with account names from group 'COMPANY-SUNDRY CRE', and choosing a report
    ''' type later replaces that list.
    ''' </summary>
    Private Sub purchaseitemwisesummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBox2.Hide()
        GroupBox3.Hide()
        DataGridView1.Hide()
        datagrideview1itemname.Hide()
        chkpur.Checked = True
        chkestpur.Checked = True
        Try
            cmd = New OleDb.OleDbCommand("select distinct accname from accountnameentry where accgroup='COMPANY-SUNDRY CRE' order by accname", cnt)

            reader = cmd.ExecuteReader
            While reader.Read
                Me.cmbsearchparty.Items.Add(reader(0))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Me.DateTimePicker1from.Select()
    End Sub
    ''' <summary>
    ''' Enter on the party combo loads the products of the chosen company or group into the
    ''' checklist, ticks every entry and moves focus to Button1. For any other report type the
    ''' checklist keeps its current items.
    ''' </summary>
    Private Sub cmbsearchparty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbsearchparty.KeyDown
        If e.KeyCode = Keys.Enter Then
            If Me.txtreporttype.Text = "COMPANY" Then
                Try
                    Me.chkinfosale.Items.Clear()
                    cmd = New OleDb.OleDbCommand("select distinct productname from productname where companyname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Me.cmbsearchparty.Text)

                    reader = cmd.ExecuteReader
                    While reader.Read
                        Me.chkinfosale.Items.Add(reader(0))

                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            If Me.txtreporttype.Text = "GROUP" Then
                Try
                    Me.chkinfosale.Items.Clear()
                    cmd = New OleDb.OleDbCommand("select distinct productname from productname where groupname=?", cnt)
                    cmd.Parameters.AddWithValue("?", Me.cmbsearchparty.Text)

                    reader = cmd.ExecuteReader
                    While reader.Read
                        Me.chkinfosale.Items.Add(reader(0))

                    End While
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            ' The tick loop runs for every report type, so a product list loaded earlier for ALL
            ' is ticked here as well.
            Dim icount As Integer
            For icount = 0 To chkinfosale.Items.Count - 1
                Me.chkinfosale.SetItemChecked(icount, True)
            Next
            Me.CheckBox2.Checked = True
            Button1.Select()
        End If
    End Sub
    Private Sub cmbsearchparty_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbsearchparty.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' For ALL, loads every product name without DISTINCT and leaves the items unticked. Pressing
    ''' Enter on the party combo afterwards ticks them.
    ''' </summary>
    Private Sub txtreporttype_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtreporttype.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtreporttype.Text = "ALL" Then
                Me.chkinfosale.Items.Clear()
                cmd = New OleDb.OleDbCommand("select productname from productname", cnt)

                reader = cmd.ExecuteReader
                While reader.Read
                    Me.chkinfosale.Items.Add(reader(0))

                End While
                reader.Close()

            End If

            Me.cmbsearchparty.Select()

        Else

        End If
    End Sub
    ''' <summary>
    ''' Switches the party combo between company names and group names from the product table. The
    ''' tick loop acts on whatever checklist is already loaded, which may come from an earlier
    ''' selection.
    ''' </summary>
    Private Sub txtreporttype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtreporttype.SelectedIndexChanged
        If Me.txtreporttype.Text = "COMPANY" Then
            Try
                Me.cmbsearchparty.Items.Clear()
                cmd = New OleDb.OleDbCommand("select distinct companyname from productname order by companyname", cnt)

                reader = cmd.ExecuteReader
                While reader.Read
                    Me.cmbsearchparty.Items.Add(reader(0))

                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Dim icount As Integer
            For icount = 0 To chkinfosale.Items.Count - 1
                Me.chkinfosale.SetItemChecked(icount, True)
            Next
            CheckBox1.Checked = True
        End If
        If Me.txtreporttype.Text = "GROUP" Then
            Try
                Me.cmbsearchparty.Items.Clear()
                cmd = New OleDb.OleDbCommand("select distinct groupname from productname order by groupname", cnt)

                reader = cmd.ExecuteReader
                While reader.Read
                    Me.cmbsearchparty.Items.Add(reader(0))

                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Dim icount As Integer
            For icount = 0 To chkinfosale.Items.Count - 1
                Me.chkinfosale.SetItemChecked(icount, True)
            Next
            CheckBox1.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Enter moves through the filter fields in a fixed order: from date, to date, report type,
    ''' party, then Button1.
    ''' </summary>
    Private Sub DateTimePicker1from_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1from.KeyDown
        If e.KeyCode = Keys.Enter Then
            DateTimePicker1to.Select()
        End If
    End Sub
    Private Sub DateTimePicker1from_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1from.ValueChanged

    End Sub
    Private Sub DateTimePicker1to_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1to.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtreporttype.Select()
        Else

        End If
    End Sub

    Private Sub DateTimePicker1to_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1to.ValueChanged

    End Sub
    ''' <summary>
    ''' Collects the ticked products, adds one zero-filled row per product, and fills the sums from
    ''' the regular table, the estimate table or both. It then updates the footer totals, optionally
    ''' drops rows with no quantity, and shows the result panels.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only the quantity fields and the footer boxes are reset here. The amount fields are
        ' overwritten for each product before they are read.
        purestqty = 0
        purestfree = 0
        purqty = 0
        purfree = 0
        txttotalamt.Text = 0
        txttotaldis.Text = 0
        txttotaltax.Text = 0
        txttotalcess.Text = 0
        txtnetsaletotal.Text = 0
        Dim view As String
        view = ""
        Dim iTextItemCount As Integer
        For iTextItemCount = 0 To chkinfosale.Items.Count - 1
            ' GetItemChecked returns a Boolean, and CInt(True) is -1 in VB. That is why the -1
            ' case matches a ticked item, while CheckState.Checked (1) never does.
            Select Case CType(CInt(Me.chkinfosale.GetItemChecked(iTextItemCount)), CheckState)
                Case CheckState.Checked, CType(-1, CheckState)
                    If view = "" Then
                        ' Single quotes are doubled so a name can sit inside a SQL literal. For
                        ' example, Baker's Mix becomes 'Baker''s Mix'. The names are joined with
                        ' commas into an IN list.
                        view = "'" & Replace(chkinfosale.Items.Item(iTextItemCount).ToString(), "'", "''") & "'"
                    Else
                        view = view + "," + "'" & Replace(chkinfosale.Items.Item(iTextItemCount).ToString(), "'", "''") & "'"
                    End If
                Case Else
            End Select
        Next
        ' An empty list would produce "in()", which is not valid SQL, so the method stops before
        ' touching the grid.
        If view = "" Then
            MsgBox("Select at least one product.")
            Exit Sub
        End If
        DataGridView1.Rows.Clear()
        Dim str As String
        str = ""
        ' Row order and columns 0-2 come from the product table. Columns 3-10 start at 0 so the
        ' later Val additions always have a number to add to.
        cmd = New OleDb.OleDbCommand("select pr.productname,pr.companyname,pr.groupname from productname pr where pr.productname in(" & view & ") order by pr.productname asc", cnt)

        reader = cmd.ExecuteReader
        While reader.Read
            Me.DataGridView1.Rows.Add(reader(0), reader(1), reader(2), 0, 0, 0, 0, 0, 0, 0, 0)
        End While
        reader.Close()
        If chkpur.Checked = True Then
            For i As Integer = 0 To Me.DataGridView1.Rows.Count - 1
                ' The range is sent as #MM-dd-yyyy# literals, with the month first, and BETWEEN
                ' includes both ends. The product name is the only OleDb parameter.
                cmd = New OleDb.OleDbCommand("select sum(saleqty),sum(salefree),sum(amount),sum(totaldis),sum(onamt),sum(gstamt),sum(cessamt),sum(netrate) from salewhosaledetail pr where pr.invdate between #" & Me.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & Me.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Me.DataGridView1.Rows(i).Cells(0).Value)

                reader = cmd.ExecuteReader
                While reader.Read
                    ' SUM over no matching rows still returns one row, filled with nulls. A DBNull
                    ' in the first column is taken to mean no sales at all, and the other columns
                    ' are not checked.
                    If System.DBNull.Value.Equals(reader(0)) Then
                        purqty = 0
                        purfree = 0
                        totalamt = 0
                        disamt = 0
                        taxable = 0
                        taxamt = 0
                        cessamt = 0
                        netamt = 0
                    Else
                        purqty = (reader(0))
                        purfree = (reader(1))
                        totalamt = (reader(2))
                        disamt = (reader(3))
                        taxable = (reader(4))
                        taxamt = (reader(5))
                        cessamt = (reader(6))
                        netamt = (reader(7))
                    End If
                End While
                reader.Close()

                Me.DataGridView1.Rows(i).Cells(3).Value = (purqty)
                Me.DataGridView1.Rows(i).Cells(4).Value = (purfree)
                Me.DataGridView1.Rows(i).Cells(5).Value = (totalamt)
                Me.DataGridView1.Rows(i).Cells(6).Value = (disamt)
                Me.DataGridView1.Rows(i).Cells(7).Value = (taxable)
                Me.DataGridView1.Rows(i).Cells(8).Value = (taxamt)
                Me.DataGridView1.Rows(i).Cells(9).Value = (cessamt)
                Me.DataGridView1.Rows(i).Cells(10).Value = (netamt)
                ' The footer is summed here only when estimates are left out. The taxable column
                ' (7) is never added to any footer box.
                If chkestpur.Checked = False Then
                    Me.txttotalamt.Text = Val(txttotalamt.Text) + Val(DataGridView1.Rows(i).Cells(5).Value)
                    Me.txttotaldis.Text = Val(txttotaldis.Text) + Val(DataGridView1.Rows(i).Cells(6).Value)
                    Me.txttotaltax.Text = Val(txttotaltax.Text) + Val(DataGridView1.Rows(i).Cells(8).Value)
                    Me.txttotalcess.Text = Val(txttotalcess.Text) + Val(DataGridView1.Rows(i).Cells(9).Value)
                    Me.txtnetsaletotal.Text = Val(txtnetsaletotal.Text) + Val(DataGridView1.Rows(i).Cells(10).Value)
                End If
            Next
        End If
        If chkestpur.Checked = True Then
            For ITEM As Integer = 0 To Me.DataGridView1.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select sum(saleqty),sum(salefree),sum(amount),sum(totaldis),sum(onamt),sum(gstamt),sum(cessamt),sum(netrate) from salewholsaleestmatedetail pr where pr.invdate between #" & Me.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & Me.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and pr.productname=?", cnt)
                cmd.Parameters.AddWithValue("?", Me.DataGridView1.Rows(ITEM).Cells(0).Value)

                reader = cmd.ExecuteReader
                While reader.Read
                    If System.DBNull.Value.Equals(reader(0)) Then
                        purestqty = 0
                        purestfree = 0
                        totalamtest = 0
                        disamtest = 0
                        taxableest = 0
                        taxamtest = 0
                        cessamtest = 0
                        netamtest = 0

                    Else
                        purestqty = (reader(0))
                        purestfree = (reader(1))
                        totalamtest = (reader(2))
                        disamtest = (reader(3))
                        taxableest = (reader(4))
                        taxamtest = (reader(5))
                        cessamtest = (reader(6))
                        netamtest = (reader(7))
                    End If
                End While
                ' Each cell becomes the regular value plus the estimate value. For example, a
                ' regular amount of 100 and an estimate amount of 40 leave 140 in column 5. If the
                ' regular source was unticked, the cells still hold 0, so only the estimate
                ' figures remain.
                reader.Close()
                ' estmate entrye

                Me.DataGridView1.Rows(ITEM).Cells(3).Value = (Val(Me.DataGridView1.Rows(ITEM).Cells(3).Value)) + purestqty
                Me.DataGridView1.Rows(ITEM).Cells(4).Value = (Val(Me.DataGridView1.Rows(ITEM).Cells(4).Value)) + purestfree
                Me.DataGridView1.Rows(ITEM).Cells(5).Value = (Val(Me.DataGridView1.Rows(ITEM).Cells(5).Value)) + totalamtest
                Me.DataGridView1.Rows(ITEM).Cells(6).Value = (Val(Me.DataGridView1.Rows(ITEM).Cells(6).Value)) + disamtest
                Me.DataGridView1.Rows(ITEM).Cells(7).Value = (Val(Me.DataGridView1.Rows(ITEM).Cells(7).Value)) + taxableest
                Me.DataGridView1.Rows(ITEM).Cells(8).Value = (Val(Me.DataGridView1.Rows(ITEM).Cells(8).Value)) + taxamtest
                Me.DataGridView1.Rows(ITEM).Cells(9).Value = (Val(Me.DataGridView1.Rows(ITEM).Cells(9).Value)) + cessamtest
                Me.DataGridView1.Rows(ITEM).Cells(10).Value = (Val(Me.DataGridView1.Rows(ITEM).Cells(10).Value)) + netamtest
                ' The footer totals are built per row here, after the estimate amounts are added.
                ' They are summed inside this estimate loop, or in the regular loop when estimates are left out.
                Me.txttotalamt.Text = Val(txttotalamt.Text) + Val(DataGridView1.Rows(ITEM).Cells(5).Value)
                Me.txttotaldis.Text = Val(txttotaldis.Text) + Val(DataGridView1.Rows(ITEM).Cells(6).Value)
                Me.txttotaltax.Text = Val(txttotaltax.Text) + Val(DataGridView1.Rows(ITEM).Cells(8).Value)
                Me.txttotalcess.Text = Val(txttotalcess.Text) + Val(DataGridView1.Rows(ITEM).Cells(9).Value)
                Me.txtnetsaletotal.Text = Val(txtnetsaletotal.Text) + Val(DataGridView1.Rows(ITEM).Cells(10).Value)
            Next
        End If
        ' Removes rows whose quantity and free quantity are both 0. After each RemoveAt the loop
        ' restarts from the top with GoTo, because removing a row shifts the later rows up and the
        ' For bound was fixed when the loop began. The footer totals are not recalculated after
        ' removal.
        If Me.cmbsaletype.Text = "ONLY SALE QTY" Then
ONLY:
            For ITEM As Integer = 0 To Me.DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(ITEM).Cells(3).Value = 0 And DataGridView1.Rows(ITEM).Cells(4).Value = 0 Then
                    DataGridView1.Rows.RemoveAt(ITEM)
                    GoTo ONLY

                End If

            Next
        End If

        ' This range text is also written into every printed row by Button2.
        Me.Label3.Text = DateTimePicker1from.Text & " to " & DateTimePicker1to.Text
        GroupBox1.Hide()
        GroupBox2.Show()
        GroupBox3.Show()
        DataGridView1.Show()
        Me.DataGridView1.Select()
        datagrideview1itemname.Show()
    End Sub

    ''' <summary>
    ''' Returns to the filter panel. Escape in the grid does the same thing.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        GroupBox1.Show()
        GroupBox2.Hide()
        GroupBox3.Hide()
        DataGridView1.Hide()
        datagrideview1itemname.Hide()
    End Sub
    ''' <summary>
    ''' Clicking a cell, clicking cell content and releasing a key all refresh the detail grid. This
    ''' keeps it in step with the current row when the user moves with the arrow keys.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        purchaseitemdetails()
    End Sub
    Private Sub DataGridView1registrationrpt_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        purchaseitemdetails()
    End Sub

    ''' <summary>
    ''' F2 opens the product history form as an owned form, filled with the current row's product
    ''' name and the start date from accountwork.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.F2 Then
            Me.AddOwnedForm(producthistory)
            producthistory.Show()
            producthistory.txtname.Text = DataGridView1.CurrentRow.Cells(0).Value
            producthistory.DATETIMEPIKERreg.Text = accountwork.DateTimePicker1start.Text

        End If
        If e.KeyCode = Keys.Escape Then
            GroupBox1.Show()
            GroupBox2.Hide()
            GroupBox3.Hide()
            DataGridView1.Hide()
            datagrideview1itemname.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Exports the grid to a new Excel workbook. If any cell in the first grid row has an orange
    ''' background, only those columns are written; otherwise every column is written. The Excel
    ''' process is quit whatever the outcome.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim opApp As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim opWb As Microsoft.Office.Interop.Excel._Workbook = opApp.Workbooks.Add()
        Dim opWs As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try
            opWs = opWb.ActiveSheet
            opWs.Name = "ExportedFromDatGrid"

            ' Despite their names, iColCount is the worksheet row and iRowCount is the worksheet
            ' column, because Cells takes the row first and the column second.
            Dim iColCount, iRowCount, icount As Integer
            iColCount = 1
            iRowCount = 1
            icount = 0
            ' Only the first grid row's colours decide which columns count as marked. An empty
            ' grid makes Rows(0) throw, and the Catch block shows that message.
            For colIndex As Integer = 0 To DataGridView1.Columns.Count - 1
                If DataGridView1.Rows(0).Cells(colIndex).Style.BackColor = Color.Orange Then
                    icount = 1
                End If
            Next
            ' Writes the header texts across worksheet row 1, moving one column to the right for
            ' each exported column.
            For headerIndex As Integer = 0 To DataGridView1.Columns.Count - 1
                If DataGridView1.Rows(0).Cells(headerIndex).Style.BackColor = Color.Orange Then
                    If iColCount = 1 Then
                        opWs.Cells(iColCount, iRowCount) = DataGridView1.Columns(headerIndex).HeaderText
                    End If
                    iRowCount = iRowCount + 1
                End If
                If icount = 0 Then
                    If iColCount = 1 Then
                        opWs.Cells(iColCount, iRowCount) = DataGridView1.Columns(headerIndex).HeaderText
                    End If
                    iRowCount = iRowCount + 1
                End If
            Next
            iRowCount = 1
            iColCount = iColCount + 1
            ' Each grid row goes to the next worksheet row. A cell holding Nothing is written as
            ' "0.00" so the column stays aligned.
            For rowIndex As Integer = 0 To DataGridView1.Rows.Count - 1
                For cellIndex As Integer = 0 To DataGridView1.Columns.Count - 1
                    If DataGridView1.Rows(0).Cells(cellIndex).Style.BackColor = Color.Orange Then
                        If DataGridView1.Rows(rowIndex).Cells(cellIndex).Value <> Nothing Then
                            opWs.Cells(iColCount, iRowCount) = DataGridView1.Rows(rowIndex).Cells(cellIndex).Value.ToString
                            iRowCount = iRowCount + 1
                        Else
                            opWs.Cells(iColCount, iRowCount) = "0.00"
                            iRowCount = iRowCount + 1
                        End If
                    End If
                    'fetch from datagrid1 value of below cells 
                    If icount = 0 Then
                        If DataGridView1.Rows(rowIndex).Cells(cellIndex).Value <> Nothing Then
                            opWs.Cells(iColCount, iRowCount) = DataGridView1.Rows(rowIndex).Cells(cellIndex).Value.ToString
                            iRowCount = iRowCount + 1
                        Else
                            opWs.Cells(iColCount, iRowCount) = "0.00"
                            iRowCount = iRowCount + 1
                        End If
                    End If
                Next
                iRowCount = 1
                iColCount = iColCount + 1
            Next

            ' Saves under a fixed file name on the user's desktop folder.
            opWb.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\Sale Whosale_Statment.xlsx")

            MessageBox.Show("Export Successfull To '---> Desktop <---'")

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            ' Quits Excel and drops the COM references. The two GC calls let the runtime wrappers
            ' be finalized so the Excel process can end.
            opApp.Quit()
            opWs = Nothing
            opWb = Nothing
            opApp = Nothing
            GC.Collect()
            GC.WaitForPendingFinalizers()

        End Try
    End Sub
    ''' <summary>
    ''' Fills the detail grid for the current product and date range. A heading row "Sale . . . ."
    ''' comes first, followed by the regular invoice lines, then a heading row "Sale (OUT) . . . ."
    ''' followed by the estimate lines. Both tables are listed whatever the two source checkboxes
    ''' say.
    ''' </summary>
    Public Sub purchaseitemdetails()
        If DataGridView1.Rows.Count > 0 Then

            datagrideview1itemname.Rows.Clear()
            datagrideview1itemname.Rows.Add("Sale . . . . ")
            cmd = New OleDb.OleDbCommand("select accountname,invdate,entryno,seriesname,saleqty,salefree from salewhosaledetail pr where  pr.productname=? and pr.invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value)
            reader = cmd.ExecuteReader

            While reader.Read
                ' Entry number and series are shown together in one cell. For example, entry 15 in
                ' series A appears as "15[A]".
                datagrideview1itemname.Rows.Add(reader(0), reader(1), reader(2) & "[" & reader(3) & "]", reader(4), reader(5))
            End While
            reader.Close()
            datagrideview1itemname.Rows.Add("Sale (OUT) . . . . ")
            cmd = New OleDb.OleDbCommand("select accountname,invdate,entryno,seriesname,saleqty,salefree from salewholsaleestmatedetail pr where  pr.productname=? and pr.invdate between #" & DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value)
            reader = cmd.ExecuteReader

            While reader.Read
                datagrideview1itemname.Rows.Add(reader(0), reader(1), reader(2) & "[" & reader(3) & "]", reader(4), reader(5))
            End While
            reader.Close()

        End If
    End Sub
    ''' <summary>
    ''' Releasing a key in the grid reloads the details so they follow the row selected with the
    ''' keyboard.
    ''' </summary>
    Private Sub DataGridView1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp

        purchaseitemdetails()

    End Sub

    ''' <summary>
    ''' Opens the estimate sale entry form as an owned form of this window.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.AddOwnedForm(saleentrywhoest)
        saleentrywhoest.Show()
    End Sub
    ''' <summary>
    ''' Opens the regular sale entry form as an owned form of this window.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.AddOwnedForm(saleentrywho)
        saleentrywho.Show()
    End Sub

    ''' <summary>
    ''' Empties reporta and writes one row per grid row for the print form. Each row carries the
    ''' company details from accountwork, the row's eleven cells, and the footer totals repeated on
    ''' every row.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Try
            cmd = New OleDb.OleDbCommand("delete from reporta", cnt)

            cmd.ExecuteNonQuery()
            For i As Integer = 0 To Me.DataGridView1.Rows.Count - 1

                ' The column list skips r15, and the 23 placeholders are matched by position. So
                ' the AddWithValue calls below must keep this exact order.
                cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", accountwork.Labelcompany.Text)
                cmd.Parameters.AddWithValue("?", accountwork.Labeladdress1.Text)
                cmd.Parameters.AddWithValue("?", accountwork.Labelmobileno.Text)
                cmd.Parameters.AddWithValue("?", accountwork.Labelgstno.Text)
                cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
                cmd.Parameters.AddWithValue("?", CStr(0))
                ' The grid cells 0-10 go to r7-r14 and r16-r18. The two footer boxes, a literal 0,
                ' the tax total, the net total and the range text then fill r19-r24.
                For cellIndex As Integer = 0 To 10
                    cmd.Parameters.AddWithValue("?", Convert.ToString(Me.DataGridView1.Rows(i).Cells(cellIndex).Value))
                Next
                cmd.Parameters.AddWithValue("?", Me.txttotalamt.Text)
                cmd.Parameters.AddWithValue("?", Me.txttotaldis.Text)
                cmd.Parameters.AddWithValue("?", CStr(0))
                ' Tax and cess are stored as one value. For example, tax 18 and cess 2 give "20".
                cmd.Parameters.AddWithValue("?", CStr(Val(txttotaltax.Text) + Val(txttotalcess.Text)))
                cmd.Parameters.AddWithValue("?", Me.txtnetsaletotal.Text)
                cmd.Parameters.AddWithValue("?", Me.Label3.Text)

                cmd.ExecuteNonQuery()

            Next
            ' Tells the print form which report layout to show for the reporta rows just written.
            printshow.Label1printshow.Text = "purchaseitemwisesummary"
            Me.AddOwnedForm(printshow)
            printshow.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
