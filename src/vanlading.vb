''' <summary>
''' Builds a van loading report from sales data in steps driven by the buttons. On load, both
''' checked lists are filled and fully checked. Button3 then lists the invoices whose type and
''' series are checked and whose date is in the chosen range. Button1 turns the ticked invoices into
''' per-product totals with a cases-and-pieces column, then adds an invoice detail block and a grand
''' net total. Button5 writes that grid as fixed-width text to report.txt, and Button6 exports it to
''' Excel, limited to the columns marked orange in the first row.
''' </summary>
Public Class vanlading

    Private Sub vanlading_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        ' Every sale kind starts checked, so the first search covers all of them unless the user
        ' unticks some.
        For i = 0 To chkinfosale.Items.Count - 1
            chkinfosale.SetItemChecked(i, True)
        Next

        datefromsale.Select()
        DataGridView2.Select()
        ' The invoice picker stays hidden until Button3 has filled DataGridView2.
        GroupBox1.Hide()
        '=====================1 gst invtype=========================
        Try
            ' Series come from existing sales, one entry per distinct value, and reader is closed
            ' before the shared connection runs another command.
            cmd = New OleDb.OleDbCommand("select distinct series from Saleentry", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                chkinvtype.Items.Add(reader(0))
            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Checked only after loading, so every series found is included by default.
        For i = 0 To chkinvtype.Items.Count - 1
            chkinvtype.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Dim st As String = ""
            Dim st1 As String = ""
            Dim i As Integer
            Dim stvalues As New List(Of Object)
            Dim st1values As New List(Of Object)

            ' Each checked type adds one positional placeholder to st and its value to stvalues,
            ' keeping both the same length; three checked items give "?,?,?".
            For i = 0 To chkinfosale.Items.Count - 1
                Dim listitemp As CheckState = chkinfosale.GetItemChecked(i)

                If listitemp = CheckState.Checked Or listitemp = True Then
                    If st = "" Then
                        st = "?"
                    Else
                        st = st & "," & "?"
                    End If
                    stvalues.Add(chkinfosale.Items.Item(i))
                End If
            Next

            ' Series use the same scheme in separate lists, so their values can be bound after all
            ' the type values.
            For i = 0 To chkinvtype.Items.Count - 1
                Dim listitemp As CheckState = chkinvtype.GetItemChecked(i)

                If listitemp = CheckState.Checked Or listitemp = True Then
                    If st1 = "" Then
                        st1 = "?"
                    Else
                        st1 = st1 & "," & "?"
                    End If
                    st1values.Add(chkinvtype.Items.Item(i))
                End If
            Next
            ' OleDb binds "?" parameters by position, not by name, so type values must be added
            ' before series values to match the order of the two IN lists. The dates go into the
            ' SQL as #-delimited, month-first literals. With nothing checked an IN list is empty,
            ' the command throws, and the Catch shows the message.
            cmd = New OleDb.OleDbCommand("select distinct sa.invno,sa.sparty from saleentry sa,accmaster ac where sa.type in(" & st & ") and sa.series in ( " & st1 & ") and sa.sdate between #" & datefromsale.Value.ToString("MM-dd-yyyy") & "# and #" & datetosale.Value.ToString("MM-dd-yyyy") & "#", cnt)
            For Each stvalue As Object In stvalues
                cmd.Parameters.AddWithValue("?", stvalue)
            Next
            For Each st1value As Object In st1values
                cmd.Parameters.AddWithValue("?", st1value)
            Next
            reader = cmd.ExecuteReader
            Do While reader.Read = True
                ' The first column is the tick box read by Button1 and set by CheckBox2; every row
                ' starts unticked.
                DataGridView2.Rows.Add(False, reader.Item(0), reader.Item(1))
            Loop
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        ' This runs even after a failed query, so the picker can appear with no rows.
        groupinfosaleabw.Hide()
        GroupBox1.Show()
        DataGridView2.Select()

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Ticks or clears the first cell of every invoice row to match CheckBox2, which decides which
    ''' invoices Button1 reports.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Dim i1 As Integer
        Dim i As Integer

        If CheckBox2.Checked = True Then
            For i1 = 0 To DataGridView2.Rows.Count - 1
                DataGridView2.Rows(i1).Cells(0).Value = True
            Next
        Else
            For i = 0 To DataGridView2.Rows.Count - 1
                DataGridView2.Rows(i).Cells(0).Value = False
            Next
        End If

    End Sub

    
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer
        Dim resvalue As String = ""
        Dim j As Integer
        Dim totbillno As String = ""
        Dim netamttotal As Decimal
        Dim totnetamttotal As Decimal
        Dim i2 As Integer
        Dim i3 As Integer
        Dim i1 As Integer
        Dim billvalues As New List(Of Object)


        For i = 0 To DataGridView2.Rows.Count - 1

            ' Either Boolean True or 1 counts as ticked, whichever form the cell value takes.
            If (DataGridView2.Rows(i).Cells(0).Value = True Or DataGridView2.Rows(i).Cells(0).Value = 1) Then
                If resvalue = "" Then
                    resvalue = "?"
                Else
                    resvalue = resvalue & ",?"
                End If
                billvalues.Add(DataGridView2.Rows(i).Cells(1).Value)
            End If

        Next


        ' With no invoice ticked there is nothing to bind, so the grid is left unchanged.
        If resvalue = "" Then Exit Sub
        ' Adds one row per distinct product and MRP pair across the chosen bills; the loop below
        ' fills the remaining columns of these rows.
        cmd = New OleDb.OleDbCommand("select distinct sa.product,sa.mrp from saleentrydetail sa,accmaster ac where sa.billno in (" & resvalue & ") ", cnt)
        For Each billvalue As Object In billvalues
            cmd.Parameters.AddWithValue("?", billvalue)
        Next
        reader = cmd.ExecuteReader
        Do While reader.Read = True
            DataGridView1.Rows.Add(reader.Item(0), reader.Item(1))
        Loop
        reader.Close()


        For i1 = 0 To DataGridView1.Rows.Count - 1

            ' The product placeholder comes first in the SQL, so its parameter is added before the
            ' bill numbers. The six sums land in cells 2 to 7: quantity, free, amount, discount,
            ' tax and net.
            cmd = New OleDb.OleDbCommand("select sum(sa.qty),sum(sa.free),sum(sa.amonut),sum(sa.disamount1),sum(sa.taxamount1),sum(sa.netamt) from saleentrydetail sa where sa.product=? and sa.billno in (" & resvalue & ")", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i1).Cells(0).Value)
            For Each billvalue As Object In billvalues
                cmd.Parameters.AddWithValue("?", billvalue)
            Next
            reader = cmd.ExecuteReader
            Do While reader.Read = True

                DataGridView1.Rows(i1).Cells(2).Value = reader.Item(0)
                DataGridView1.Rows(i1).Cells(3).Value = reader.Item(1)
                DataGridView1.Rows(i1).Cells(4).Value = reader.Item(2)
                DataGridView1.Rows(i1).Cells(5).Value = reader.Item(3)
                DataGridView1.Rows(i1).Cells(6).Value = reader.Item(4)
                DataGridView1.Rows(i1).Cells(7).Value = reader.Item(5)
            Loop
            reader.Close()

            ' Both selected columns are pr.cases; the first is tested for null or zero, and the
            ' second is the pack size used to split the quantity.
            cmd = New OleDb.OleDbCommand("select pr.cases,pr.cases from product pr where pr.product_name=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i1).Cells(0).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read = True

                ' With no pack size, cell 8 is blank when the MRP cell is empty and 0 otherwise.
                If IsDBNull(reader.Item(0)) = True Then
                    If DataGridView1.Rows(i1).Cells(1).Value = "" Then
                        DataGridView1.Rows(i1).Cells(8).Value = ""
                    Else
                        DataGridView1.Rows(i1).Cells(8).Value = 0
                    End If
                Else

                    ' cases is a text column, so an empty value reads as 0 here too.
                    If Val(reader.Item(0)) = 0 Then
                        If DataGridView1.Rows(i1).Cells(1).Value = "" Then
                            DataGridView1.Rows(i1).Cells(8).Value = ""
                        Else
                            DataGridView1.Rows(i1).Cells(8).Value = 0
                        End If
                    Else

                        Dim str2 As String = ""
                        Dim res As Integer
                        Dim res1 As Integer = 0
                        Dim x As Double

                        ' Splits the summed quantity into full cases and loose pieces by counting
                        ' up to the pack size and rolling over. For quantity 25 and pack size 12,
                        ' the counter wraps at 12 and 24, leaving res 2 and res1 1, shown as " 2 -
                        ' 1".
                        res = 0
                        For x = 0 To Val(DataGridView1.Rows(i1).Cells(2).Value) - 1
                            res1 = res1 + 1
                            If res1 = reader.Item(1) Then
                                res = res + 1
                                res1 = 0
                            End If
                        Next x

                        str2 = res & " - " & res1
                        DataGridView1.Rows(i1).Cells(8).Value = " " & str2
                    End If

                End If

            Loop
            reader.Close()

        Next

        ' The invoice block is appended below the product rows in the same grid, with plain text
        ' rows as its headings, so from here on the columns hold invoice fields rather than
        ' product figures.
        DataGridView1.Rows.Add("INVOICE DETAILS->")
        DataGridView1.Rows.Add("INV NO", "INV DATE", "PARTY NAME", "ADDRES", "TYPE", "NET AMOUNT", "PERSON NAME", "HQT NAME")
        DataGridView1.Rows.Add("------", "--------", "----------", "-------", "---", "----------", "-----------", "---------")

        For i2 = 0 To DataGridView2.Rows.Count - 1
            If (DataGridView2.Rows(i2).Cells(0).Value = True Or DataGridView2.Rows(i2).Cells(0).Value = 1) Then
                ' The party is matched to accmaster by name to fetch ac.hqt; an invoice whose
                ' party has no accmaster row adds nothing.
                cmd = New OleDb.OleDbCommand("select distinct sa.invno,sa.sdate,sa.sparty,sa.address1,sa.scashcredit,sa.totalnetamountfooter,sa.msrname,ac.hqt from saleentry sa,accmaster ac where sa.sparty=ac.accname and sa.invno=?", cnt)
                cmd.Parameters.AddWithValue("?", DataGridView2.Rows(i2).Cells(1).Value)
                reader = cmd.ExecuteReader
                Do While reader.Read = True
                    DataGridView1.Rows.Add(reader.Item(0), " " & reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7))

                    ' Val reads the footer net amount as a number, and text that does not start
                    ' with digits adds 0.
                    totnetamttotal = totnetamttotal + Val(reader.Item(5))
                Loop

                reader.Close()

            End If

        Next

        DataGridView1.Rows.Add("")
        ' The grand net total sits in the sixth column, under the NET AMOUNT heading of the
        ' invoice block.
        DataGridView1.Rows.Add(netamttotal, "", "", "", "Total :", totnetamttotal)

        GroupBox1.Hide()

    End Sub

    Private Sub datefromsale_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datefromsale.KeyDown
        ' Enter acts like Tab and moves focus to the next control; the other KeyDown handlers
        ' below do the same.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub datefromsale_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datefromsale.ValueChanged

    End Sub

    Private Sub datetosale_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles datetosale.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub datetosale_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datetosale.ValueChanged

    End Sub

    Private Sub chkinfosale_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkinfosale.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub chkinfosale_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkinfosale.SelectedIndexChanged

    End Sub

    Private Sub CheckedListBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkinvtype.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub CheckedListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkinvtype.SelectedIndexChanged

    End Sub

    Private Sub Button3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button3.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub CheckedListBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub CheckedListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            Dim i, j As Integer
            Dim huhu As String = ""
            Dim rate As String = ""
            Dim huhu1 As String = ""
            ' The whole report is built as one string, and LSet pads or cuts each value to a fixed
            ' width so the columns line up in plain text.
            huhu = huhu + vbTab & vbTab & vbTab & "    " & accountwork.Labelcompany.Text & vbCrLf & vbTab & vbTab & vbCrLf
            huhu = huhu + " VAN LOADING REPORT DATE : " & datefromsale.Text & LSet("", 3) & "TO  " & datetosale.Text & vbCrLf

            huhu = huhu + "" + "--------------------------------------------------------------------------" & vbCrLf
            huhu = huhu & "PRODUCT NAME" & LSet("", 10) & "MRP" & LSet("", 5) & "    CS-PCS" & LSet("", 6) & " FR  " & LSet("", 1) & "AMOUNT " & LSet("", 1) & "   DIS A " & LSet("", 1) & " NET AMT" + vbCrLf
            huhu = huhu + "" + "-------------------------------------------------------------------------------" & vbCrLf

            For i = 0 To DataGridView1.Rows.Count - 1
                ' Cells are taken out of order: product, MRP, cases-pieces (8), free (3), amount
                ' (4), discount (5) and net (7); quantity and tax are left out. Invoice rows go
                ' through the same widths, so their fields print under the product headings.
                huhu = huhu & LSet(DataGridView1.Rows(i).Cells(0).Value, 20) & LSet("", 2) & LSet(DataGridView1.Rows(i).Cells(1).Value, 10) & LSet("", 2) & LSet(DataGridView1.Rows(i).Cells(8).Value, 10) & LSet("", 2) & LSet(DataGridView1.Rows(i).Cells(3).Value, 5) & LSet("", 2) & LSet(DataGridView1.Rows(i).Cells(4).Value, 8) & LSet("", 2) & LSet(DataGridView1.Rows(i).Cells(5).Value, 6) & LSet("", 1) & LSet(DataGridView1.Rows(i).Cells(7).Value, 8) + vbCrLf

            Next
            huhu = huhu + "" + "-------------------------------------------------------------------------------" & vbCrLf
            huhu = huhu + "" + vbCrLf
            huhu = huhu + "" + vbCrLf
            huhu = huhu + "" + vbCrLf
            huhu = huhu + "" + vbCrLf
            huhu = huhu + "" + vbCrLf
            huhu = huhu + "" + vbCrLf
            huhu = huhu + "" + vbCrLf
            huhu = huhu + "" + vbCrLf
            huhu = huhu + "" + vbCrLf
            huhu = huhu + "" + vbCrLf
            ' Each run overwrites report.txt in the application's start folder.
            System.IO.File.WriteAllText(Application.StartupPath & "\report.txt", huhu)

            Dim printDialog1 As New PrintDialog() ' Open printDialog box for select printer
            printDialog1.PrinterSettings = New System.Drawing.Printing.PrinterSettings

            If (printDialog1.ShowDialog() = DialogResult.OK) Then 'Click OK button

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' Enter toggles orange on the first row's cell in the current column, and Button6 uses
        ' that colour to choose which columns to export. Setting Handled stops the grid's own
        ' Enter move, so only the sent Tab moves the cursor.
        If e.KeyCode = 13 Then
            If (DataGridView1.Rows.Count > 0) Then

                If (DataGridView1.Rows(0).Cells(DataGridView1.CurrentCell.ColumnIndex).Style.BackColor = Color.Orange) Then
                    DataGridView1.Rows(0).Cells(DataGridView1.CurrentCell.ColumnIndex).Style.BackColor = Color.White
                Else
                    DataGridView1.Rows(0).Cells(DataGridView1.CurrentCell.ColumnIndex).Style.BackColor = Color.Orange
                End If
            End If
            System.Windows.Forms.SendKeys.Send("{tab}")
            e.Handled = True
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim app As New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim book As Microsoft.Office.Interop.Excel._Workbook = app.Workbooks.Add(Type.Missing)
        Dim sheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try
            sheet = DirectCast(book.ActiveSheet, Microsoft.Office.Interop.Excel._Worksheet)
            sheet.Name = "ExportedFromDatGrid"
            Dim r = 1
            Dim c = 1
            Dim countbutton As Integer = 0
            ' countbutton becomes 1 if any column is marked; when none is marked, every column is
            ' exported.
            For j As Integer = 0 To DataGridView1.Columns.Count - 1
                If DataGridView1.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    countbutton = 1
                End If
            Next
            ' Header row: only marked columns get their header text, or all columns when nothing
            ' is marked, and c moves right only for columns that are written.
            For i As Integer = 0 To DataGridView1.Columns.Count - 1
                If DataGridView1.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    If r = 1 Then
                        sheet.Cells(r, c) = DataGridView1.Columns(i).HeaderText
                    End If
                    c = c + 1
                End If


                If countbutton = 0 Then
                    If r = 1 Then
                        sheet.Cells(r, c) = DataGridView1.Columns(i).HeaderText
                    End If
                    c = c + 1
                End If
            Next

            c = 1
            r = r + 1

            ' Data starts in sheet row 2 and uses the same column choice as the header, so headers
            ' and values stay aligned. Empty cells are written as "0.00", which also fills the
            ' blanks in the invoice block's text rows.
            For k As Integer = 0 To DataGridView1.Rows.Count - 1
                For l As Integer = 0 To DataGridView1.Columns.Count - 1
                    If DataGridView1.Rows(0).Cells(l).Style.BackColor = Color.Orange Then
                        If DataGridView1.Rows(k).Cells(l).Value <> Nothing Then
                            sheet.Cells(r, c) = DataGridView1.Rows(k).Cells(l).Value.ToString()
                            c = c + 1
                        Else
                            sheet.Cells(r, c) = "0.00"
                            c = c + 1
                        End If
                    End If

                    If countbutton = 0 Then
                        If DataGridView1.Rows(k).Cells(l).Value <> Nothing Then
                            sheet.Cells(r, c) = DataGridView1.Rows(k).Cells(l).Value.ToString()
                            c = c + 1
                        Else
                            sheet.Cells(r, c) = "0.00"
                            c = c + 1
                        End If
                    End If
                Next l
                c = 1
                r = r + 1
            Next k
            ' The workbook is saved under a fixed name on the user's desktop.
            book.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\Van Loading Report.xlsx")
            MessageBox.Show("Export Successful")
        Catch ee As Exception
            MessageBox.Show(ee.Message)
        Finally
            ' Runs whether or not the export succeeded, so Excel is quit even after an error.
            app.Quit()
            book = Nothing
            app = Nothing
        End Try
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub
End Class
