''' <summary>
''' Fills six grids from the sales tables for the date range chosen on the gstr1 form: B2B, B2CL,
''' B2CS, HSN, document counts and nil-rated supplies. Button26 then copies them into the GSTR1
''' Excel template.
''' </summary>
Public Class gstr1ontıme
    Dim countinv As Decimal
    Dim invamt As Decimal
    Dim taxablevalue As Decimal
    Dim gst5 As Decimal
    Dim gst12 As Decimal
    Dim gst18 As Decimal
    Dim gst28 As Decimal
    ''' <summary>
    ''' qty, taxableamttot and amounttot are zeroed at the start of each HSN pass in Button25_Click
    ''' and then summed over the HSN rows. qty gets the total quantity, taxableamttot the total of
    ''' quantity times net rate, and amounttot the total taxable amount.
    ''' </summary>
    Dim qty As Decimal
    Dim amounttot As Decimal
    Dim taxableamttot As Decimal
    Dim cgsttot As Decimal
    Dim igsreg As Decimal
    Dim igstunreg As Decimal
    Dim totaligst As Decimal
    ''' <summary>
    ''' gstreg and gstunreg are zeroed just before the HSN tax loop in Button25_Click. gstreg then
    ''' gathers the in-state tax sums that the loop reads for each HSN code.
    ''' </summary>
    Dim gstreg As Decimal
    Dim gstunreg As Decimal
    Dim totalgstfoot As Decimal
    ''' <summary>
    ''' gstcal adds the rate value of every B2B row that Button25_Click builds. Nothing in this
    ''' class sets it back to zero, so it keeps growing across clicks for as long as this form
    ''' instance lives.
    ''' </summary>
    Dim gstcal As Decimal
    'from b2cs
    Dim b2csamt As Decimal
    Dim b2csfinal As Decimal
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
    End Sub
    ''' <summary>
    ''' Writes each grid into its own worksheet of a copy of the GSTR1 template, starting at row 5
    ''' so the template's header rows stay untouched. Grid row i goes to sheet row 5 + i.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim totamtamtvalue As Decimal

        Dim gstcalcgst As Decimal
        Dim gstcalsgst As Decimal
        Dim gstcaligst As Decimal
        Dim totcgst As Decimal
        Dim ttoalepr As Decimal
        Dim ttotalpurcgst As Decimal
        Dim ttotalpursgst As Decimal
        Dim ttotalpurigst As Decimal

        ' picwatch1 serves as a busy indicator. It is shown here and hidden either when the
        ' template copy fails or after the last sheet has been saved.
        picwatch1.Show()
        ' The template must sit next to the executable. Only the desktop copy is opened and saved.
        Dim ab = Application.StartupPath & "\GSTR1.xlsx"
        Dim dt As Date
        Dim ms As String

        ' The export always writes to a desktop copy named gstr1.xlsx. The template beside the
        ' executable keeps its original contents and can be copied again for the next export.
        Dim ab5 = Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\gstr1.xlsx"
        Try
            ' If the copy throws, for example because the template is not beside the executable,
            ' the message is shown, the indicator is hidden and the method returns before Excel is
            ' started.
            FileCopy(ab, ab5)
        Catch ex As Exception
            MsgBox(ex.Message)
            picwatch1.Hide()
            Exit Sub
        End Try
        ' One Excel Application variable serves all six blocks below. They run in a fixed order:
        ' B2B, B2CL, B2CS, HSN, documents, nil-rated. Each block opens the desktop copy, fills one
        ' sheet, saves and quits before the next block opens the file again, so every block sees
        ' the sheets the earlier ones saved.
        Dim xlApp As New Microsoft.Office.Interop.Excel.Application
        Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook
        Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet
        ' Excel is made visible so the user can watch the sheet fill. Workbooks.Add opens a blank
        ' workbook beside the copy. It is never saved, and because DisplayAlerts is off when Quit
        ' runs, Excel closes it without asking.
        xlApp.Visible = True
        xlApp.Workbooks.Add()
        ' Windows file names ignore case, so "GSTR1.xlsx" here names the same file as the
        ' "gstr1.xlsx" copy.
        xlWorkBook = xlApp.Workbooks.Open(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\GSTR1.xlsx")
        ' Worksheets are addressed by position: 2 for B2B, 4 for B2CL, 6 for B2CS, 18 for
        ' nil-rated, 19 for HSN and 20 for documents. Reordering sheets in the template sends the
        ' data to the wrong sheet.
        xlWorkSheet = xlWorkBook.Worksheets(2)

        ' xlrowb2b is not assigned before the loop, so it starts at the Integer default of 0. It
        ' then advances by one per pass, in step with yh and with the sheet row fividb2b.
        Dim xlrowb2b As Integer
        Dim fividb2b As Integer
        Dim fiamtb2b As Decimal
        Dim finvamtb2b As Decimal
        fividb2b = 5
        ' With an empty grid, Rows.Count - 1 is -1, so the loop body never runs and the sheet is
        ' saved with only the template's own rows.
        For yh = 0 To DataGridView1b2b.Rows.Count - 1
            ' Grid cells 0 to 12 go to sheet columns 1 to 13 in the same order: GSTIN, account
            ' name, invoice number, date, invoice value, state, reverse-charge flag, an empty
            ' cell, invoice type, an empty cell, rate, taxable value and cess, as Button25_Click
            ' filled them. Cells(...) returns an Object, so .value is bound late, which requires
            ' Option Strict Off.
            xlWorkSheet.Cells(fividb2b, 1).value = DataGridView1b2b.Rows(xlrowb2b).Cells(0).Value
            xlWorkSheet.Cells(fividb2b, 2).value = DataGridView1b2b.Rows(xlrowb2b).Cells(1).Value
            xlWorkSheet.Cells(fividb2b, 3).value = DataGridView1b2b.Rows(xlrowb2b).Cells(2).Value
            xlWorkSheet.Cells(fividb2b, 4).value = DataGridView1b2b.Rows(xlrowb2b).Cells(3).Value
            xlWorkSheet.Cells(fividb2b, 5).value = DataGridView1b2b.Rows(xlrowb2b).Cells(4).Value
            xlWorkSheet.Cells(fividb2b, 6).value = DataGridView1b2b.Rows(xlrowb2b).Cells(5).Value
            xlWorkSheet.Cells(fividb2b, 7).value = DataGridView1b2b.Rows(xlrowb2b).Cells(6).Value
            xlWorkSheet.Cells(fividb2b, 8).value = DataGridView1b2b.Rows(xlrowb2b).Cells(7).Value
            xlWorkSheet.Cells(fividb2b, 9).value = DataGridView1b2b.Rows(xlrowb2b).Cells(8).Value
            xlWorkSheet.Cells(fividb2b, 10).value = DataGridView1b2b.Rows(xlrowb2b).Cells(9).Value
            xlWorkSheet.Cells(fividb2b, 11).value = DataGridView1b2b.Rows(xlrowb2b).Cells(10).Value
            xlWorkSheet.Cells(fividb2b, 12).value = DataGridView1b2b.Rows(xlrowb2b).Cells(11).Value
            xlWorkSheet.Cells(fividb2b, 13).value = DataGridView1b2b.Rows(xlrowb2b).Cells(12).Value
            fiamtb2b += DataGridView1b2b.Rows(xlrowb2b).Cells(4).Value
            finvamtb2b += DataGridView1b2b.Rows(xlrowb2b).Cells(11).Value
            fividb2b += 1
            xlrowb2b = xlrowb2b + 1
        Next
        ' With alerts off, the save and quit run without a prompt to the user.
        xlApp.DisplayAlerts = False
        ' Save writes back to the path the workbook was opened from, the desktop copy, so no file
        ' name is needed here.
        xlWorkBook.Save()
        xlApp.SaveWorkspace()
        ' Quit ends this Excel session. Because alerts were switched off just above, the unsaved
        ' blank workbook from Workbooks.Add is dropped without a prompt.
        xlApp.Application.Quit()

        ' This block and each one after it repeat the same open, write, save and quit steps on the
        ' same xlApp variable. Each block adds one filled sheet to the desktop file.
        xlApp.Visible = True
        xlApp.Workbooks.Add()
        xlWorkBook = xlApp.Workbooks.Open(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\GSTR1.xlsx")
        ' Button25_Click neither fills nor clears DataGridView2b2cl, so this block copies whatever
        ' rows that grid already holds. With no rows, sheet 4 is saved unchanged.
        xlWorkSheet = xlWorkBook.Worksheets(4)
        Dim xlrowbb2cl As Integer
        Dim totexp As Decimal
        Dim quiddb2c1 As Integer
        Dim quiddtoamtb2cl As Decimal
        Dim fiamtb2cl As Decimal
        quiddb2c1 = 5
        For ui = 0 To DataGridView2b2cl.Rows.Count - 1
            ' Grid cells 0 to 7 map one-to-one onto sheet columns 1 to 8. Row i of the grid lands
            ' on sheet row 5 + i, as in the B2B block.
            xlWorkSheet.Cells(quiddb2c1, 1).value = DataGridView2b2cl.Rows(xlrowbb2cl).Cells(0).Value
            xlWorkSheet.Cells(quiddb2c1, 2).value = DataGridView2b2cl.Rows(xlrowbb2cl).Cells(1).Value
            xlWorkSheet.Cells(quiddb2c1, 3).value = DataGridView2b2cl.Rows(xlrowbb2cl).Cells(2).Value
            xlWorkSheet.Cells(quiddb2c1, 4).value = DataGridView2b2cl.Rows(xlrowbb2cl).Cells(3).Value
            xlWorkSheet.Cells(quiddb2c1, 5).value = DataGridView2b2cl.Rows(xlrowbb2cl).Cells(4).Value
            xlWorkSheet.Cells(quiddb2c1, 6).value = DataGridView2b2cl.Rows(xlrowbb2cl).Cells(5).Value
            xlWorkSheet.Cells(quiddb2c1, 7).value = DataGridView2b2cl.Rows(xlrowbb2cl).Cells(6).Value
            xlWorkSheet.Cells(quiddb2c1, 8).value = DataGridView2b2cl.Rows(xlrowbb2cl).Cells(7).Value
            quiddtoamtb2cl += DataGridView2b2cl.Rows(xlrowbb2cl).Cells(2).Value
            fiamtb2cl += DataGridView2b2cl.Rows(xlrowbb2cl).Cells(5).Value
            quiddb2c1 += 1
            xlrowbb2cl = xlrowbb2cl + 1
        Next
        xlApp.DisplayAlerts = False
        xlWorkBook.Save()
        xlApp.SaveWorkspace()
        xlApp.Application.Quit()

        '------------------------------------------------------------------------------------
        xlApp.Visible = True
        xlApp.Workbooks.Add()
        xlWorkBook = xlApp.Workbooks.Open(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\GSTR1.xlsx")
        xlWorkSheet = xlWorkBook.Worksheets(6)
        Dim xl3rowlocate As Integer
        Dim b2csid As Integer
        Dim b2csamtotal As Decimal
        Dim b2cscessamt As Decimal
        b2csid = 5
        ' Rows whose taxable value is zero are exported too, except the single row that the
        ' clean-up at the end of Button25_Click may have removed.
        For mi = 0 To DataGridView3b2cs.Rows.Count - 1
            ' Columns 1 to 7 take, in order: the type "OE", the place of supply, an empty cell,
            ' the rate, the taxable value, the cess, and grid cell 6. Button25_Click never sets
            ' cell 6, so column 7 is written empty.
            xlWorkSheet.Cells(b2csid, 1).value = DataGridView3b2cs.Rows(xl3rowlocate).Cells(0).Value
            xlWorkSheet.Cells(b2csid, 2).value = DataGridView3b2cs.Rows(xl3rowlocate).Cells(1).Value
            xlWorkSheet.Cells(b2csid, 3).value = DataGridView3b2cs.Rows(xl3rowlocate).Cells(2).Value
            xlWorkSheet.Cells(b2csid, 4).value = DataGridView3b2cs.Rows(xl3rowlocate).Cells(3).Value
            xlWorkSheet.Cells(b2csid, 5).value = DataGridView3b2cs.Rows(xl3rowlocate).Cells(4).Value
            xlWorkSheet.Cells(b2csid, 6).value = DataGridView3b2cs.Rows(xl3rowlocate).Cells(5).Value
            xlWorkSheet.Cells(b2csid, 7).value = DataGridView3b2cs.Rows(xl3rowlocate).Cells(6).Value
            b2csamtotal += DataGridView3b2cs.Rows(xl3rowlocate).Cells(4).Value
            b2cscessamt += DataGridView3b2cs.Rows(xl3rowlocate).Cells(5).Value
            b2csid += 1
            xl3rowlocate = xl3rowlocate + 1
        Next
        xlApp.DisplayAlerts = False
        xlWorkBook.Save()
        xlApp.SaveWorkspace()
        xlApp.Application.Quit()
        '------------------------------------------------------------------------------------
        xlApp.Visible = True
        xlApp.Workbooks.Add()
        xlWorkBook = xlApp.Workbooks.Open(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\GSTR1.xlsx")
        ' Sheet 19 takes one row per HSN code. Grid cells 11 to 21, which hold the per-rate splits
        ' and the product serial number, stay in the grid and are not copied to the sheet.
        xlWorkSheet = xlWorkBook.Worksheets(19)

        Dim hsnrow As Integer
        Dim totigstb2cs As Decimal
        Dim idhsn As Integer
        Dim idtotalqty As Decimal
        Dim idtotaltaxvalue As Decimal
        Dim idhinttamt As Decimal
        Dim idgstcode As Decimal
        Dim idg5cgst As Decimal
        Dim idg12cgst As Decimal
        Dim idg18cgst As Decimal
        Dim idg28cgst As Decimal
        Dim b2csconvamt As Decimal
        Dim idg5igst As Decimal
        Dim idg12igst As Decimal
        Dim idg18igst As Decimal
        Dim idg28igst As Decimal

        idhsn = 5
        For b4 = 0 To DataGridView1hsn.Rows.Count - 1
            ' Columns 1 to 5 take, in order: the HSN code, the same code again as the description,
            ' the UQC text from the unit mapping, the total quantity, and the total value
            ' (quantity times net rate).
            xlWorkSheet.Cells(idhsn, 1).value = DataGridView1hsn.Rows(hsnrow).Cells(0).Value
            xlWorkSheet.Cells(idhsn, 2).value = DataGridView1hsn.Rows(hsnrow).Cells(1).Value
            xlWorkSheet.Cells(idhsn, 3).value = DataGridView1hsn.Rows(hsnrow).Cells(2).Value
            xlWorkSheet.Cells(idhsn, 4).value = DataGridView1hsn.Rows(hsnrow).Cells(3).Value
            xlWorkSheet.Cells(idhsn, 5).value = DataGridView1hsn.Rows(hsnrow).Cells(4).Value
            ' The template's column order differs from the grid's. Sheet column 6 takes the rate
            ' (grid cell 10), and columns 7 to 11 take taxable value, integrated, central, state
            ' and cess tax (grid cells 5 to 9).
            xlWorkSheet.Cells(idhsn, 6).value = DataGridView1hsn.Rows(hsnrow).Cells(10).Value
            xlWorkSheet.Cells(idhsn, 7).value = DataGridView1hsn.Rows(hsnrow).Cells(5).Value
            xlWorkSheet.Cells(idhsn, 8).value = DataGridView1hsn.Rows(hsnrow).Cells(6).Value
            xlWorkSheet.Cells(idhsn, 9).value = DataGridView1hsn.Rows(hsnrow).Cells(7).Value
            xlWorkSheet.Cells(idhsn, 10).value = DataGridView1hsn.Rows(hsnrow).Cells(8).Value
            xlWorkSheet.Cells(idhsn, 11).value = DataGridView1hsn.Rows(hsnrow).Cells(9).Value

            idtotalqty += DataGridView1hsn.Rows(hsnrow).Cells(3).Value
            idtotaltaxvalue += DataGridView1hsn.Rows(hsnrow).Cells(4).Value
            idg5cgst += DataGridView1hsn.Rows(hsnrow).Cells(6).Value
            idg12cgst += DataGridView1hsn.Rows(hsnrow).Cells(7).Value
            idg18cgst += DataGridView1hsn.Rows(hsnrow).Cells(8).Value
            idg28cgst += Val(DataGridView1hsn.Rows(hsnrow).Cells(9).Value)
            idhsn += 1
            hsnrow = hsnrow + 1
        Next
        xlApp.DisplayAlerts = False
        xlWorkBook.Save()
        xlApp.SaveWorkspace()
        xlApp.Application.Quit()


        '------------------------------------------------------------------------------------


        xlApp.Visible = True
        xlApp.Workbooks.Add()
        xlWorkBook = xlApp.Workbooks.Open(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\GSTR1.xlsx")
        ' Sheet 20 receives the document rows. There is an invoice row and a debit-note row,
        ' unless the clean-up in Button25_Click removed one because its count was zero.
        xlWorkSheet = xlWorkBook.Worksheets(20)


        Dim fubextxlrow As Integer
        Dim fudocrowid As Integer
        Dim fubextamt As Decimal
        Dim tublamt As Decimal
        Dim tubamt As Decimal
        Dim tubexpamt As Decimal
        fudocrowid = 5
        For fu = 0 To DataGridView1docs.Rows.Count - 1
            ' Columns 1 to 5 take the nature of the document, the lowest and highest entry number,
            ' the count, and the cancelled count. The debit-note row has no cancelled count, so
            ' its column 5 is written empty.
            xlWorkSheet.Cells(fudocrowid, 1).value = DataGridView1docs.Rows(fubextxlrow).Cells(0).Value
            xlWorkSheet.Cells(fudocrowid, 2).value = DataGridView1docs.Rows(fubextxlrow).Cells(1).Value
            xlWorkSheet.Cells(fudocrowid, 3).value = DataGridView1docs.Rows(fubextxlrow).Cells(2).Value
            xlWorkSheet.Cells(fudocrowid, 4).value = DataGridView1docs.Rows(fubextxlrow).Cells(3).Value
            xlWorkSheet.Cells(fudocrowid, 5).value = DataGridView1docs.Rows(fubextxlrow).Cells(4).Value
            fudocrowid += 1
            fubextxlrow = fubextxlrow + 1
        Next
        xlApp.DisplayAlerts = False
        xlWorkBook.Save()
        xlApp.SaveWorkspace()
        xlApp.Application.Quit()


        '----------------------------------------------------------------------------------------------
        xlApp.Visible = True
        xlApp.Workbooks.Add()
        xlWorkBook = xlApp.Workbooks.Open(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\GSTR1.xlsx")
        ' Sheet 18 receives the nil-rated rows. Button25_Click always adds them in this order:
        ' inter-state registered, intra-state registered, inter-state unregistered, intra-state
        ' unregistered. They land on sheet rows 5 to 8.
        xlWorkSheet = xlWorkBook.Worksheets(18)

        Dim xlextenprow As Integer
        Dim xlextenpamt As Decimal
        Dim xlextenp0 As Decimal
        Dim xlextenp5 As Decimal
        Dim xlextenp12 As Decimal
        Dim xlextenp18 As Decimal
        Dim xlextenp28 As Decimal
        Dim xlextenpexempamtid As Decimal
        Dim xlextenpnongst As Decimal
        Dim fuexId As Integer
        Dim expamt As Decimal

        fuexId = 5
        For fu = 0 To DataGridView1exemp.Rows.Count - 1
            ' Column 1 is not written, so the template's own row labels stay. Grid rows must stay
            ' in the order they were added for the amounts to land on the right label.
            xlWorkSheet.Cells(fuexId, 2).value = DataGridView1exemp.Rows(xlextenprow).Cells(1).Value
            ' Column 2 gets the summed zero-rate taxable amount. Columns 3 and 4 get grid cells 2
            ' and 3, which Button25_Click always sets to 0.
            xlWorkSheet.Cells(fuexId, 3).value = DataGridView1exemp.Rows(xlextenprow).Cells(2).Value
            xlWorkSheet.Cells(fuexId, 4).value = DataGridView1exemp.Rows(xlextenprow).Cells(3).Value
            expamt += DataGridView1exemp.Rows(xlextenprow).Cells(1).Value
            fuexId += 1
            xlextenprow = xlextenprow + 1
        Next

        xlApp.DisplayAlerts = False
        xlWorkBook.Save()
        xlApp.SaveWorkspace()
        xlApp.Application.Quit()
        ' The indicator is hidden only here, after the sixth sheet has been saved. Button26
        ' therefore shows it for the whole export.
        picwatch1.Hide()

    End Sub
    ''' <summary>
    ''' Rebuilds the B2B, B2CS, HSN, document and nil-rated grids from the sales tables for the date
    ''' range in gstr1's two pickers. Each section clears its own grid first, so a second click
    ''' replaces the rows rather than adding to them. All queries share the cnt connection and the
    ''' cmd and reader variables, so each section closes its reader before it executes the next
    ''' command.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        picwatch1.Show()
        Dim gstcal0 As Decimal
        Dim gstcalgst As Decimal
        Dim gstcalsgst As Decimal
        Dim gstcaligst As Decimal
        Dim totcgst As Decimal
        Dim daine5 As Decimal
        Dim daine12 As Decimal
        Dim daine18 As Decimal
        Dim daine28 As Decimal

        Dim totamtamtvalue As Decimal

        ' A single Try covers every section. An exception skips all sections after the failing
        ' one, and the grids keep whatever rows were already filled. The clean-up loops below the
        ' Try still run.
        Try
            DataGridView1b2b.Rows.Clear()
            'this code for b2b
            cmd = New OleDb.OleDbCommand("select distinct sa.entryno,sa.invdate,sa.gstper from salewhosaledetail sa,saleentrywho s,accountnameentry acc where sa.entryno=s.entryno and sa.accountname=acc.accname and acc.gstin not in('0') and sa.invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and sa.gstamt>0 and s.entrytype<>'Cancel' order by sa.invdate asc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' The 13 values line up with the 13 B2B columns. Cells 0, 1, 4, 5, 11 and 12 are
                ' zero placeholders filled by the lookups below. Cell 6 is the reverse-charge flag
                ' "N", cell 8 the invoice type, and cell 10 the rate from the query.
                DataGridView1b2b.Rows.Add(0, 0, reader.Item(0), reader.Item(1), 0, 0, "N", "", "Regular B2B", "", reader.Item(2), 0, "")
            Loop
            reader.Close()

            ' Each row's lookups are keyed on cell 2 (entry number) and cell 10 (rate). The rate
            ' is rewritten to text only at the end of the iteration, after the taxable-value and
            ' cess queries have used the value the first query returned.
            For hk As Integer = 0 To DataGridView1b2b.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select acc.gstin,acc.accname,acc.statename from accountnameentry acc,salewhosaledetail sa where acc.accname=sa.accountname and sa.entryno=?", cnt)
                ' OLE DB matches "?" placeholders by position, not by name. AddWithValue calls
                ' must follow the order of the "?" marks in the SQL text.
                cmd.Parameters.AddWithValue("?", DataGridView1b2b.Rows(hk).Cells(2).Value)
                reader = cmd.ExecuteReader
                ' If the invoice has several detail lines, each overwrites these cells. All lines
                ' of one invoice share an account, so the result is the same.
                Do While reader.Read
                    DataGridView1b2b.Rows(hk).Cells(0).Value = reader.Item(0)
                    DataGridView1b2b.Rows(hk).Cells(1).Value = reader.Item(1)
                    DataGridView1b2b.Rows(hk).Cells(5).Value = reader.Item(2)
                Loop
                reader.Close()
                ' Taxable value counts only the detail lines at this row's rate. An invoice with
                ' two rates is split across two rows.
                cmd = New OleDb.OleDbCommand("select sum(sa.onamt) from salewhosaledetail sa where sa.entryno=? and sa.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1b2b.Rows(hk).Cells(2).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1b2b.Rows(hk).Cells(10).Value)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView1b2b.Rows(hk).Cells(11).Value = reader.Item(0)
                Loop
                reader.Close()
                ' Invoice value is the net amount of the whole invoice, not per rate. An invoice
                ' split across two rates shows the same invoice value on both rows.
                cmd = New OleDb.OleDbCommand("select sum(sa.netamt) from saleentrywho sa where sa.entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1b2b.Rows(hk).Cells(2).Value)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView1b2b.Rows(hk).Cells(4).Value = reader.Item(0)
                Loop
                reader.Close()
                cmd = New OleDb.OleDbCommand("select sum(sa.cessamt) from salewhosaledetail sa where sa.entryno=? and sa.gstper=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView1b2b.Rows(hk).Cells(2).Value)
                cmd.Parameters.AddWithValue("?", DataGridView1b2b.Rows(hk).Cells(10).Value)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' A SUM over no non-null cess values returns DBNull. Shown as "0.00" so the
                    ' cell is never empty.
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView1b2b.Rows(hk).Cells(12).Value = "0.00"
                    Else
                        DataGridView1b2b.Rows(hk).Cells(12).Value = reader.Item(0)
                    End If
                Loop
                reader.Close()
                totamtamtvalue += Val(DataGridView1b2b.Rows(hk).Cells(10).Value)
                gstcal += Val(DataGridView1b2b.Rows(hk).Cells(10).Value)
                ' The state name is rewritten to the code-name form. Only this one state is mapped
                ' here; every other state name passes through unchanged.
                If DataGridView1b2b.Rows(hk).Cells(5).Value = "Bihar 10" Then
                    DataGridView1b2b.Rows(hk).Cells(5).Value = "10-Bihar"
                End If
                ' The rate is rewritten as two-decimal text only for 5, 12, 18 and 28. Any other
                ' rate keeps the value the query returned.
                If DataGridView1b2b.Rows(hk).Cells(10).Value = "5" Then
                    DataGridView1b2b.Rows(hk).Cells(10).Value = "5.00"
                End If
                If DataGridView1b2b.Rows(hk).Cells(10).Value = "12" Then
                    DataGridView1b2b.Rows(hk).Cells(10).Value = "12.00"
                End If
                If DataGridView1b2b.Rows(hk).Cells(10).Value = "18" Then
                    DataGridView1b2b.Rows(hk).Cells(10).Value = "18.00"
                End If
                If DataGridView1b2b.Rows(hk).Cells(10).Value = "28" Then
                    DataGridView1b2b.Rows(hk).Cells(10).Value = "28.00"
                End If
            Next
            ' A GSTIN has 15 characters. Rows whose account GSTIN is shorter are painted red for
            ' the user to check, and are still kept and exported.
            For jk As Integer = 0 To DataGridView1b2b.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select gstin from accountnameentry where accname=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1b2b.Rows(jk).Cells(1).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' Count here is the LINQ extension over the string's characters, so it gives
                    ' the length. A null GSTIN turns into an empty string of length 0 and paints
                    ' the row red. An account name with no matching row reads nothing, and the row
                    ' keeps its current colour.
                    If reader.Item(0).ToString.Count < 15 Then
                        DataGridView1b2b.Rows(jk).DefaultCellStyle.BackColor = Color.Red
                    Else
                        DataGridView1b2b.Rows(jk).DefaultCellStyle.BackColor = Color.White
                    End If
                Loop
                reader.Close()
            Next

            DataGridView3b2cs.Rows.Clear()
            'this query for  b2cs
            cmd = New OleDb.OleDbCommand("select distinct acc.statename,se.gstper from salewhosaledetail se,accountnameentry acc where se.accountname=acc.accname and se.invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# and se.gstper>" & 0 & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' "OE" fills the Type column. Cell 2 stays empty, and cells 4 and 5 are filled by
                ' the next loop.
                DataGridView3b2cs.Rows.Add("OE", reader.Item(0), "", reader.Item(1))
            Loop
            reader.Close()
            'for b2cs
            b2csamt = 0
            For l5 As Integer = 0 To DataGridView3b2cs.Rows.Count - 1
                ' The two parameters bind in order: the state name from cell 1, then the rate from
                ' cell 3. Because the state is still in its stored form here, it matches
                ' accountnameentry.statename.
                cmd = New OleDb.OleDbCommand("select sum(se.onamt),sum(se.cessamt) from salewhosaledetail se,accountnameentry acc where se.accountname=acc.accname and acc.gstin='0' and acc.statename=? and se.gstper=? and se.invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView3b2cs.Rows(l5).Cells(1).Value))
                cmd.Parameters.AddWithValue("?", DataGridView3b2cs.Rows(l5).Cells(3).Value)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' When no unregistered sale matches, both taxable value and cess are set to 0.
                    ' This lets the clean-up after the Try find and drop the row.
                    If IsDBNull(reader.Item(0)) Then
                        DataGridView3b2cs.Rows(l5).Cells(4).Value = 0
                        DataGridView3b2cs.Rows(l5).Cells(5).Value = 0
                    Else
                        DataGridView3b2cs.Rows(l5).Cells(4).Value = reader.Item(0)
                        DataGridView3b2cs.Rows(l5).Cells(5).Value = reader.Item(1)
                    End If
                Loop
                reader.Close()
            Next
            ' The state is renamed only after every B2CS sum has run, because the sum query needs
            ' the state name exactly as stored in accountnameentry.
            For l5 As Integer = 0 To DataGridView3b2cs.Rows.Count - 1
                If DataGridView3b2cs.Rows(l5).Cells(1).Value = "Bihar 10" Then
                    DataGridView3b2cs.Rows(l5).Cells(1).Value = "10-Bihar"
                End If
            Next
            DataGridView1hsn.Rows.Clear()
            amounttot = 0
            taxableamttot = 0
            qty = 0

            'This query For HSN CODE
            cmd = New OleDb.OleDbCommand("SELECT distinct p.hsncode,sum(s.saleqty),sum(s.saleqty*s.netrate),sum(s.onamt) AS CountOfqty FROM salewhosaledetail AS s,saleentrywho se,productname AS p where s.entryno=se.entryno and s.productname=p.productname and s.invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "# GROUP BY p.hsncode", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    DataGridView1hsn.Rows.Add(0, 0, 0, 0, 0, 0, 0, 0)
                Else
                    ' The code is written twice, into the code and description cells. Cell 4 is
                    ' quantity times net rate (total value), and cell 5 is the summed taxable
                    ' amount.
                    DataGridView1hsn.Rows.Add(reader.Item(0), reader.Item(0), 0, reader.Item(1), reader.Item(2), reader.Item(3), 0, 0, 0)
                    qty += reader.Item(1)
                    taxableamttot += Val(reader.Item(2))
                    amounttot += Val(reader.Item(3))
                End If
            Loop
            reader.Close()

            gstreg = 0
            gstunreg = 0

            ' For each HSN code the loop runs the following steps in order: out-of-state tax into
            ' cell 6, in-state tax split into cells 7 and 8, unit into cell 2, the per-rate splits
            ' for all rows, and finally rate and serial number into cells 10 and 21.
            For jk As Integer = 0 To DataGridView1hsn.Rows.Count - 1


                ' Customers whose state differs from the firm's own state
                ' (accountwork.Labelstate.Text) count as out-of-state. Their tax goes to the
                ' integrated tax cell 6.
                cmd = New OleDb.OleDbCommand("SELECT sum(s.gstamt) FROM salewhosaledetail AS s,accountnameentry As ac, productname AS p where s.productname=p.productname and ac.accname=s.accountname and ac.statename<>? and p.hsncode=? and s.invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
                ' The firm's own state comes from a label on the accountwork form. Its text must
                ' match accountnameentry.statename exactly; any mismatch makes every customer
                ' count as out-of-state here.
                cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1hsn.Rows(jk).Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader.Item(0)) = True Then
                        DataGridView1hsn.Rows(jk).Cells(6).Value = 0

                    Else
                        ' Cell 6 still holds the 0 from Rows.Add, so this stores the plain sum.
                        DataGridView1hsn.Rows(jk).Cells(6).Value = Val(DataGridView1hsn.Rows(jk).Cells(6).Value) + Val(reader.Item(0))

                    End If
                Loop
                reader.Close()

                ' Same sum for customers in the firm's own state. It feeds the central and state
                ' tax cells.
                cmd = New OleDb.OleDbCommand("SELECT sum(s.gstamt) FROM salewhosaledetail AS s,accountnameentry As ac, productname AS p WHERE s.productname=p.productname and ac.accname=s.accountname and ac.statename=? and p.hsncode=? and s.invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
                cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1hsn.Rows(jk).Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' With no in-state sales for this code, cells 7 and 8 keep the 0 set by
                    ' Rows.Add, and cell 9 is left without a value.
                    If IsDBNull(reader.Item(0)) = True Then
                        gstreg = 0
                    Else
                        ' In-state tax is split evenly into central and state parts. Example: 180
                        ' gives 90 in cell 7 and 90 in cell 8. Cess is fixed at "0.00".
                        DataGridView1hsn.Rows(jk).Cells(7).Value = reader.Item(0) / 2
                        DataGridView1hsn.Rows(jk).Cells(8).Value = reader.Item(0) / 2
                        DataGridView1hsn.Rows(jk).Cells(9).Value = "0.00"
                        gstreg += reader.Item(0)
                    End If
                Loop
                reader.Close()

                ' Reads the unit into cell 2. It is turned into UQC text only after all HSN rows
                ' are complete.
                cmd = New OleDb.OleDbCommand("select p.groupname,p.unitname,p.saletax from productname p where hsncode=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1hsn.Rows(jk).Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    ' Several products can share one HSN code; the last one read sets the unit.
                    ' Cell 10 set here is overwritten by the saletax lookup further down.
                    DataGridView1hsn.Rows(jk).Cells(2).Value = reader.Item(1)
                    DataGridView1hsn.Rows(jk).Cells(10).Value = reader.Item(2)
                Loop
                reader.Close()

                ' Cells 16 to 20 hold out-of-state tax at 0, 5, 12, 18 and 28 per cent. Cells 11
                ' to 14 hold the in-state share at 5, 12, 18 and 28 per cent.
                For ji As Integer = 0 To DataGridView1hsn.Rows.Count - 1
                    ' Unlike the 5, 12, 18 and 28 per cent queries below, this zero-rate query
                    ' also requires a registered customer (GSTIN not '0').
                    cmd = New OleDb.OleDbCommand("SELECT sum(s.gstamt) FROM salewhosaledetail AS s,accountnameentry As ac, productname AS p WHERE s.productname=p.productname and ac.accname=s.accountname and ac.gstin<>'0' and ac.statename<>? and s.gstper=" & Val(0) & " and p.hsncode=? and s.invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
                    cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1hsn.Rows(ji).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If IsDBNull(reader.Item(0)) = True Then
                            DataGridView1hsn.Rows(ji).Cells(16).Value = 0
                        Else
                            DataGridView1hsn.Rows(ji).Cells(16).Value = Val(reader.Item(0))
                        End If
                    Loop
                    reader.Close()
                    cmd = New OleDb.OleDbCommand("SELECT sum(s.gstamt) FROM salewhosaledetail AS s,accountnameentry As ac, productname AS p WHERE s.productname=p.productname and ac.accname=s.accountname and ac.statename<>? and gstper=" & Val(5) & " and p.hsncode=? and s.invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
                    cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1hsn.Rows(ji).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If IsDBNull(reader.Item(0)) = True Then
                            DataGridView1hsn.Rows(ji).Cells(17).Value = 0
                        Else
                            DataGridView1hsn.Rows(ji).Cells(17).Value = Val(reader.Item(0))
                        End If
                    Loop
                    reader.Close()
                    ' This half-sum has no customer or state filter, so it covers in-state and
                    ' out-of-state sales together. That is why subtracting the out-of-state amount
                    ' in cell 17 leaves only the in-state part.
                    cmd = New OleDb.OleDbCommand("SELECT sum(s.gstamt)/2 FROM salewhosaledetail AS s, productname AS p WHERE s.productname=p.productname and p.hsncode=? and s.gstper=" & Val(5) & " and s.invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1hsn.Rows(ji).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If IsDBNull(reader.Item(0)) = True Then
                            daine5 = 0
                        Else
                            daine5 = reader.Item(0)
                            ' The query returns half the 5% tax across all customers, so adding it
                            ' to itself restores the full amount. Subtracting the out-of-state
                            ' part in cell 17 leaves the in-state part. Example: half 50,
                            ' out-of-state 30, cell 11 = 100 - 30 = 70.
                            DataGridView1hsn.Rows(ji).Cells(11).Value = (Val(reader.Item(0) + reader.Item(0))) - Val(DataGridView1hsn.Rows(ji).Cells(17).Value)
                        End If
                    Loop
                    reader.Close()


                    cmd = New OleDb.OleDbCommand("SELECT sum(s.gstamt) FROM salewhosaledetail AS s,accountnameentry As ac, productname AS p WHERE s.productname=p.productname and ac.accname=s.accountname and ac.statename<>? and gstper=" & Val(Val(12)) & " and p.hsncode=? and s.invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
                    cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1hsn.Rows(ji).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If IsDBNull(reader.Item(0)) = True Then
                            DataGridView1hsn.Rows(ji).Cells(18).Value = 0
                        Else
                            DataGridView1hsn.Rows(ji).Cells(18).Value = Val(reader.Item(0))
                        End If
                    Loop
                    reader.Close()
                    cmd = New OleDb.OleDbCommand("SELECT sum(s.gstamt)/2 FROM salewhosaledetail s, productname p WHERE s.productname=p.productname and p.hsncode=? and s.gstper=" & Val(12) & " and s.invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1hsn.Rows(ji).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If IsDBNull(reader.Item(0)) = True Then
                            daine12 = 0
                        Else
                            daine12 = reader.Item(0)
                            ' Same as the 5% case: full 12% tax minus out-of-state 12% tax from
                            ' cell 18.
                            DataGridView1hsn.Rows(ji).Cells(12).Value = (Val(reader.Item(0) + reader.Item(0))) - Val(DataGridView1hsn.Rows(ji).Cells(18).Value)
                        End If
                    Loop
                    reader.Close()
                    cmd = New OleDb.OleDbCommand("SELECT sum(s.gstamt) FROM salewhosaledetail AS s,accountnameentry As ac, productname AS p WHERE s.productname=p.productname and ac.accname=s.accountname and ac.statename<>? and gstper=" & Val(Val(18)) & " and p.hsncode=? and s.invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
                    cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1hsn.Rows(ji).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If IsDBNull(reader.Item(0)) = True Then
                            DataGridView1hsn.Rows(ji).Cells(19).Value = 0
                        Else
                            DataGridView1hsn.Rows(ji).Cells(19).Value = Val(reader.Item(0))
                        End If
                    Loop
                    reader.Close()
                    cmd = New OleDb.OleDbCommand("SELECT sum(s.gstamt)/2 FROM salewhosaledetail s, productname p WHERE s.productname=p.productname and p.hsncode=? and s.gstper=" & Val(18) & " and s.invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1hsn.Rows(ji).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If IsDBNull(reader.Item(0)) = True Then
                            daine18 = 0
                        Else
                            daine18 = reader.Item(0)
                            ' Same as the 5% case: full 18% tax minus out-of-state 18% tax from
                            ' cell 19.
                            DataGridView1hsn.Rows(ji).Cells(13).Value = (Val(reader.Item(0) + reader.Item(0))) - Val(DataGridView1hsn.Rows(ji).Cells(19).Value)
                        End If
                    Loop
                    reader.Close()
                    cmd = New OleDb.OleDbCommand("SELECT sum(s.gstamt) FROM salewhosaledetail AS s,accountnameentry As ac, productname AS p WHERE s.productname=p.productname and ac.accname=s.accountname and ac.statename<>? and gstper=" & Val(28) & " and p.hsncode=? and s.invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
                    cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1hsn.Rows(ji).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If IsDBNull(reader.Item(0)) = True Then
                            DataGridView1hsn.Rows(ji).Cells(20).Value = 0
                        Else
                            DataGridView1hsn.Rows(ji).Cells(20).Value = Val(reader.Item(0))
                        End If
                    Loop
                    reader.Close()
                    cmd = New OleDb.OleDbCommand("SELECT sum(s.gstamt)/2 FROM salewhosaledetail AS s, productname AS p WHERE s.productname=p.productname and p.hsncode=? and s.gstper=" & Val(28) & " and s.invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1hsn.Rows(ji).Cells(0).Value))
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        If IsDBNull(reader.Item(0)) = True Then
                            daine28 = 0
                        Else
                            daine18 = reader.Item(0)
                            ' Same as the 5% case: full 28% tax minus out-of-state 28% tax from
                            ' cell 20.
                            DataGridView1hsn.Rows(ji).Cells(14).Value = (Val(reader.Item(0) + reader.Item(0))) - Val(DataGridView1hsn.Rows(ji).Cells(20).Value)
                        End If
                    Loop
                    reader.Close()

                Next

                ' Sets the rate (cell 10) and product code (cell 21). A null saletax zeroes both,
                ' and the last product with this HSN code wins.
                cmd = New OleDb.OleDbCommand("SELECT saletax,serialno from productname WHERE hsncode=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1hsn.Rows(jk).Cells(0).Value))
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If IsDBNull(reader.Item(0)) = True Then
                        DataGridView1hsn.Rows(jk).Cells(10).Value = 0
                        DataGridView1hsn.Rows(jk).Cells(21).Value = 0
                    Else
                        DataGridView1hsn.Rows(jk).Cells(10).Value = reader.Item(0)
                        DataGridView1hsn.Rows(jk).Cells(21).Value = reader.Item(1)
                    End If
                Loop
                reader.Close()

            Next

            For o As Integer = 0 To DataGridView1hsn.RowCount - 1
                ' The unit name becomes the code-description text used for UQC. Any other unit,
                ' including an empty one, falls back to "PCS-PIECES".
                If DataGridView1hsn.Rows(o).Cells(2).Value = "PCS" Then
                    DataGridView1hsn.Rows(o).Cells(2).Value = "PCS-PIECES"
                ElseIf DataGridView1hsn.Rows(o).Cells(2).Value = "BOX" Then
                    DataGridView1hsn.Rows(o).Cells(2).Value = "BOX-BOX"
                ElseIf DataGridView1hsn.Rows(o).Cells(2).Value = "KG" Then
                    DataGridView1hsn.Rows(o).Cells(2).Value = "KGS-KILOGRAMS"
                ElseIf DataGridView1hsn.Rows(o).Cells(2).Value = "TAB" Then
                    DataGridView1hsn.Rows(o).Cells(2).Value = "TBS-TABLETS"
                Else
                    DataGridView1hsn.Rows(o).Cells(2).Value = "PCS-PIECES"
                End If
                ' Warns once per row whose HSN code is "0" or a single space. The loop and the
                ' rest of the report still run.
                If DataGridView1hsn.Rows(o).Cells(0).Value = "0" Or DataGridView1hsn.Rows(o).Cells(0).Value = " " Then
                    MsgBox("< Please Check Zero [ 0 ] , Hsn Code Sale Item >")
                    picwatch1.Hide()
                End If
            Next

            totalgstfoot = 0
            totaligst = 0

            DataGridView1docs.Rows.Clear()
            'for documents

            cmd = New OleDb.OleDbCommand("select min(entryno),max(entryno),count(entryno) from saleentrywho where invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1docs.Rows.Add("Invoices for outward supply", reader.Item(0), reader.Item(1), reader.Item(2))
            Loop
            reader.Close()
            ' Only the invoice row exists at this point. The cancelled count is filled for it
            ' alone, and the debit note row added next keeps an empty cell 4.
            For hi As Integer = 0 To DataGridView1docs.Rows.Count - 1
                cmd = New OleDb.OleDbCommand("select count(entryno) from saleentrywho where entrytype='Cancel' and invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView1docs.Rows(hi).Cells(4).Value = reader.Item(0)
                Loop
                reader.Close()
            Next

            ' The same single-row rule applies to debit notes. An empty range gives a "Debit Note"
            ' row with a count of 0, which the clean-up can remove.
            cmd = New OleDb.OleDbCommand("select min(entryno),max(entryno),count(entryno) from debitnoteentry where invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1docs.Rows.Add("Debit Note", reader.Item(0), reader.Item(1), reader.Item(2))
            Loop
            reader.Close()

            Dim extotal As Decimal
            DataGridView1exemp.Rows.Clear()
            'this  is NILInter-State supplies to registered persons


            cmd = New OleDb.OleDbCommand("select sum(se.onamt) from salewhosaledetail se,accountnameentry acc where se.accountname=acc.accname and acc.gstin<>'0' and acc.statename<>? and se.gstper=" & Val(0) & " and se.invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then

                    DataGridView1exemp.Rows.Add("Inter-State supplies to registered persons", 0, 0, 0)

                Else
                    DataGridView1exemp.Rows.Add("Inter-State supplies to registered persons", reader.Item(0), 0, 0)
                End If
            Loop
            reader.Close()

            cmd = New OleDb.OleDbCommand("select sum(se.onamt) from salewhosaledetail se,accountnameentry acc where se.accountname=acc.accname and acc.gstin<>'0' and acc.statename=? and se.gstper=" & Val(0) & " and se.invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    DataGridView1exemp.Rows.Add("Intera-State supplies to registered persons", 0, 0, 0)
                Else
                    DataGridView1exemp.Rows.Add("Intera-State supplies to registered persons", reader.Item(0), 0, 0, 0)
                End If
            Loop
            reader.Close()

            cmd = New OleDb.OleDbCommand("select sum(se.onamt) from salewhosaledetail se,accountnameentry acc where se.accountname=acc.accname and acc.gstin='0' and acc.statename<>? and se.gstper=" & Val(0) & " and se.invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    DataGridView1exemp.Rows.Add("Inter-State supplies to unregistered persons", 0, 0, 0)
                Else
                    DataGridView1exemp.Rows.Add("Inter-State supplies to unregistered persons", reader.Item(0), 0, 0)
                End If
            Loop
            reader.Close()

            cmd = New OleDb.OleDbCommand("select sum(se.onamt) from salewhosaledetail se,accountnameentry acc where se.accountname=acc.accname and acc.gstin='0' and acc.statename=? and se.gstper=" & Val(0) & " and se.invdate between #" & gstr1.DateTimePicker1from.Value.ToString("MM-dd-yyyy") & "# and #" & gstr1.DateTimePicker1to.Value.ToString("MM-dd-yyyy") & "#", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.Labelstate.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    DataGridView1exemp.Rows.Add("Intera-State supplies to unregistered persons", 0, 0, 0)
                Else
                    DataGridView1exemp.Rows.Add("Intera-State supplies to unregistered persons", reader.Item(0), 0, 0)
                End If
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        'here force haddle
        For dk As Integer = 0 To DataGridView1docs.Rows.Count - 1
            If DataGridView1docs.Rows(dk).Cells(3).Value = "0" Then
                DataGridView1docs.Rows.RemoveAt(dk)
                GoTo gla
            End If
        Next
gla:
        ' Same clean-up for B2CS rows with zero taxable value. At most one row is removed per
        ' click.
        For dk As Integer = 0 To DataGridView3b2cs.Rows.Count - 1
            ' Cell 4 holds either the 0 written when no unregistered sale matched or a database
            ' sum of zero. Both equal "0" here under late binding.
            If DataGridView3b2cs.Rows(dk).Cells(4).Value = "0" Then
                DataGridView3b2cs.Rows.RemoveAt(dk)
                GoTo inharkiran
            End If
        Next
inharkiran:
        ' The indicator is hidden whether the Try completed or failed.
        picwatch1.Hide()
    End Sub
    ''' <summary>
    ''' The three labels take the invoice names stored for each invoice type. When a type has no
    ''' row, the label keeps its designer text; when it has several, the last row wins.
    ''' </summary>
    Private Sub gstr1ontıme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The busy indicator starts hidden; it appears only while Button25 or Button26 is running.
        picwatch1.Hide()
        Try
            ' ExecuteReader needs the shared connection cnt to be open already when the form
            ' loads; otherwise the error goes to the Catch, and all three labels keep their
            ' designer text.
            cmd = New OleDb.OleDbCommand("select invname from inv_type where invtype='TAX INVOICE'", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                Label5REG.Text = reader.Item(0)
            Loop
            reader.Close()
            cmd = New OleDb.OleDbCommand("select invname from inv_type where invtype='TAX INVOICE IGST'", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                Label7igst.Text = reader.Item(0)
            Loop
            reader.Close()

            cmd = New OleDb.OleDbCommand("select invname from inv_type where invtype='RETAIL INVOICE'", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                Label6UNREG.Text = reader.Item(0)
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2b2cl.CellContentClick
    End Sub
    Private Sub DataGridView2_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The address string is passed to Process.Start, which hands it to the Windows shell to
        ' open with the system's default handler for it.
        Dim dt1 = "www.gst.gov.in"
        System.Diagnostics.Process.Start(dt1)
    End Sub
End Class
