' Searches wholesale sale headers in saleentrywho by mobile number, account name or first address
' line, and lists the matches in DataGridView1registrationrpt with a running net total. From that
' grid it can show item lines from salewhosaledetail, open the whole entry in salewhosalepos for
' viewing or deleting, or export the grid to an Excel workbook on the desktop. Grid column 4 holds
' entryno, which is the key the item and entry lookups use. All queries share connection.cnt,
' connection.cmd and connection.reader, so each path closes the reader, Catch blocks included,
' before another command can run on that connection.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Partial Public Class salepointofsaleupdatejms
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1end As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbsearchtype As System.Windows.Forms.ComboBox
    Friend WithEvents txtsearchname As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Hidden at the start of every search; the search box hands focus to it on the Down arrow.
    ''' </summary>
    Friend WithEvents DataGridView2accountname As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1itemdetails As System.Windows.Forms.DataGridView

    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown

    End Sub

    ''' <summary>
    ''' Enter moves to the end date and Escape to TextBox1, giving a keyboard path from start date
    ''' to end date to Button2.
    ''' </summary>
    Private Sub DateTimePicker1start_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1start.KeyDown
        If e.KeyCode = Keys.Enter Then
            DateTimePicker1end.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            TextBox1.Select()
        End If
    End Sub

    Private Sub DateTimePicker1start_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1start.ValueChanged

    End Sub

    ''' <summary>
    ''' Enter moves on to Button2 and Escape jumps to the results grid; only one of the two Ifs can
    ''' match a key.
    ''' </summary>
    Private Sub DateTimePicker1end_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1end.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button2.Select()
        End If
        If e.KeyCode = Keys.Escape Then
            DataGridView1registrationrpt.Select()
        End If
    End Sub

    Private Sub DateTimePicker1end_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1end.ValueChanged

    End Sub

    ''' <summary>
    ''' Writes the results grid to an Excel sheet, with l3 as the 1-based Excel row and l1 as the
    ''' 1-based Excel column. If any cell in grid row 0 has an orange background (l9 = 1), only the
    ''' orange columns are exported; otherwise (l9 = 0) every column is. Example: with five columns
    ''' and columns 1 and 3 orange in row 0, headers go to A1 and B1, and each grid row fills two
    ''' cells from row 2 down.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim xcelApp As New Microsoft.Office.Interop.Excel.Application
        Dim Workbook As Microsoft.Office.Interop.Excel._Workbook = xcelApp.Workbooks.Add(Type.Missing)
        Dim Worksheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        'When select all the record of datagrid.
        Dim l1, l3 As Integer, l9, l7, l11, j, j11 As Integer
        Try
            Worksheet = Workbook.ActiveSheet()
            Worksheet.Name = "ExportedFromDatGrid"
            l3 = 1
            l1 = 1
            l9 = 0
            ' With no rows, Rows(0) throws here; the Catch shows the message, no file is saved,
            ' and Finally still quits Excel.
            For j11 = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(j11).Style.BackColor = Color.Orange Then
                    l9 = 1
                End If
            Next
            For j = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    ' l3 stays 1 for the whole header loop, so each exported column gets its
                    ' header in Excel row 1.
                    If l3 = 1 Then
                        Worksheet.Cells(l3, l1) = DataGridView1registrationrpt.Columns(j).HeaderText
                    End If
                    l1 = l1 + 1
                End If
                ' l9 = 0 means no cell in row 0 is orange, so this branch and the orange branch
                ' above never both write for the same column.
                If l9 = 0 Then
                    If l3 = 1 Then
                        Worksheet.Cells(l3, l1) = DataGridView1registrationrpt.Columns(j).HeaderText
                    End If
                    l1 = l1 + 1
                End If
            Next
            'Export the Rows to excel file
            l1 = 1
            ' Data starts on Excel row 2, under the headers.
            l3 = l3 + 1
            For l7 = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For l11 = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    ' Column choice is decided by row 0's colours for every row, so the data cells
                    ' stay under the same headers as row 1.
                    If DataGridView1registrationrpt.Rows(0).Cells(l11).Style.BackColor = Color.Orange Then
                        ' A cell that compares equal to Nothing is written as "0.00", so empty
                        ' cells still take a column and the values do not shift left.
                        If DataGridView1registrationrpt.Rows(l7).Cells(l11).Value <> Nothing Then
                            Worksheet.Cells(l3, l1) = DataGridView1registrationrpt.Rows(l7).Cells(l11).Value.ToString
                            l1 = l1 + 1
                        Else
                            Worksheet.Cells(l3, l1) = "0.00"
                            l1 = l1 + 1
                        End If
                    End If
                    If l9 = 0 Then
                        If DataGridView1registrationrpt.Rows(l7).Cells(l11).Value <> Nothing Then
                            Worksheet.Cells(l3, l1) = DataGridView1registrationrpt.Rows(l7).Cells(l11).Value.ToString
                            l1 = l1 + 1
                        Else
                            Worksheet.Cells(l3, l1) = "0.00"
                            l1 = l1 + 1
                        End If
                    End If
                Next
                ' Column resets to 1 and the Excel row advances, giving one sheet row per grid
                ' row.
                l1 = 1
                l3 = l3 + 1
            Next
            Workbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\" + "POS_REPORT" + ".xlsx")
            MessageBox.Show("Export Successfull-> POS REPORT")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs on success and on failure, so the Excel instance started above is always told
            ' to quit.
            xcelApp.Quit()
            Workbook = Nothing
            xcelApp = Nothing
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Highlights in gray with white text every row whose first five cells hold any selection,
    ''' resets other rows to white with black text, then reloads the item grid for the current row.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        Dim J As Integer
        For J = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(J).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(J).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(J).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(J).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(J).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(J).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(J).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(J).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(J).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        DataGridView1itemdetails.Show()
        ' The item grid is shown and emptied before the null check, so with no current row it
        ' stays visible and empty.
        DataGridView1itemdetails.Rows.Clear()
        If DataGridView1registrationrpt.CurrentRow Is Nothing Then Exit Sub
        Dim sql As String
        sql = "select productname,batchno,mrprate,purrate,saleqty,salefree,disper1 from salewhosaledetail  where entryno=?"
        connection.cmd = New OleDb.OleDbCommand(sql, connection.cnt)
        ' Cell 4 of the current row is the entryno that links this row to its detail lines.
        connection.cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(4).Value)
        connection.reader = connection.cmd.ExecuteReader
        While connection.reader.Read = True
            ' The quantity column joins saleqty and salefree, so 10 sold with 2 free displays as
            ' "10+2".
            DataGridView1itemdetails.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4) & "+" & connection.reader(5), connection.reader(6))
        End While
        connection.reader.Close()
    End Sub

    ''' <summary>
    ''' Opens the selected entry in salewhosalepos as an owned form, with save and update hidden and
    ''' only delete shown. The item grid there is disabled, so the loaded lines can only be viewed.
    ''' Lines come from salewhosaledetail and the header from saleentrywho, both keyed by Val of
    ''' grid cell 4.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.AddOwnedForm(salewhosalepos)
        salewhosalepos.Show()
        salewhosalepos.btnsave.Hide()
        salewhosalepos.btnupdate.Hide()
        salewhosalepos.btndel.Show()
        salewhosalepos.DataGridView1sale.Enabled = False
        Try
            ' Rows are cleared first so the lines of a previously opened entry do not stay in the
            ' grid.
            salewhosalepos.DataGridView1sale.Rows.Clear()
            connection.cmd = New OleDb.OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,amount,totaldis,onamt,gstamt,netamt,itemnotes,salefree from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read = True
                salewhosalepos.DataGridView1sale.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12), connection.reader(13), connection.reader(14))
            End While
            connection.reader.Close()
        Catch ex As Exception
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
            MsgBox(ex.Message)
        End Try
        Try

            Dim ds As New DataSet
            Dim str As String
            str = ("select * from saleentrywho where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "")
            Dim da As OleDbDataAdapter
            Dim cb As OleDbCommandBuilder
            da = New OleDbDataAdapter(str, connection.cnt)
            cb = New OleDbCommandBuilder(da)
            da.Fill(ds, "saleentrywho")
            ' Fields are read by position from select *, so they depend on the saleentrywho column
            ' order. If no header row matches, Rows(0) throws, the Catch shows it, and the
            ' header boxes keep whatever they held before.
            salewhosalepos.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
            ' The invoice number is taken from grid cell 1, not from the fetched header row.
            salewhosalepos.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
            salewhosalepos.txtseries.Text = ds.Tables(0).Rows(0).Item(2)
            salewhosalepos.DateTimePicker3entry.Text = ds.Tables(0).Rows(0).Item(3)
            salewhosalepos.txttime.Text = ds.Tables(0).Rows(0).Item(4)
            salewhosalepos.txtname.Text = ds.Tables(0).Rows(0).Item(5)
            salewhosalepos.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
            salewhosalepos.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
            salewhosalepos.txtmobileno.Text = ds.Tables(0).Rows(0).Item(8)
            salewhosalepos.txtamountfooter.Text = ds.Tables(0).Rows(0).Item(11)
            salewhosalepos.txtdisfooter.Text = ds.Tables(0).Rows(0).Item(12)
            salewhosalepos.txttaxamtfooter.Text = ds.Tables(0).Rows(0).Item(13)
            salewhosalepos.txtaddless.Text = ds.Tables(0).Rows(0).Item(14)
            salewhosalepos.txtrounded.Text = ds.Tables(0).Rows(0).Item(18)
            salewhosalepos.txtnetamt.Text = ds.Tables(0).Rows(0).Item(19)
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Cash or counter sales (only the spellings listed) keep Label11 as "Party Name" and show
        ' Label62 as "Address". Any other party hides Label62 and relabels Label11 as "Address".
        If salewhosalepos.txtname.Text = "Cash Sale" Or salewhosalepos.txtname.Text = "Counter Sale" Or salewhosalepos.txtname.Text = "counter sale" Or salewhosalepos.txtname.Text = "CASH SALE" Or salewhosalepos.txtname.Text = "COUNTER SALE" Then
            salewhosalepos.Label11.Text = "Party Name"
            salewhosalepos.Label62.Show()
            salewhosalepos.Label62.Text = "Address"
        Else

            salewhosalepos.Label62.Hide()
            salewhosalepos.Label11.Text = "Address"

        End If
    End Sub

    ''' <summary>
    ''' Clears the grid and total, then runs one query chosen by cmbsearchtype: MOB matches
    ''' mobileno, NAME matches accountname and ADDRESS matches address1, each with newest entryno
    ''' first. Any other text leaves the grid empty and the total at 0.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            DataGridView2accountname.Hide()
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows().Clear()
            If cmbsearchtype.Text = "MOB" Then
                ' Only the MOB query also returns invmode and the cash and other receive fields.
                ' NAME and ADDRESS stop at the literal 0 column, so those later grid columns stay
                ' empty for them.
                connection.cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,cashreceiveamt,otherreceiveamt,otherrectype from saleentrywho where mobileno=? order by entryno desc", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", txtsearchname.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read = True
                    ' The two address lines are joined as "address1 , address2" into one grid
                    ' cell.
                    DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6) & " , " & connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12))
                    ' Running total: the current text plus this row's netamt, rounded to two
                    ' places. Rows of 100.25 and 49.5 give 100.25, then 149.75.
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + connection.reader(2), 2)
                End While
                connection.reader.Close()
            End If

            If cmbsearchtype.Text = "NAME" Then
                connection.cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0 from saleentrywho where accountname=? order by entryno desc", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", txtsearchname.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read = True
                    DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6) & " , " & connection.reader(7), connection.reader(8))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + connection.reader(2), 2)
                End While
                connection.reader.Close()
            End If
            If cmbsearchtype.Text = "ADDRESS" Then
                connection.cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0 from saleentrywho where address1=? order by entryno desc", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", txtsearchname.Text)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read = True
                    DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6) & " , " & connection.reader(7), connection.reader(8))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + connection.reader(2), 2)
                End While
                connection.reader.Close()
            End If
        Catch ex As Exception
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
            MsgBox(ex.Message)
        End Try
        ' Applies the same selection highlight as the KeyUp handler to the freshly loaded rows.
        Dim k As Integer
        For k = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(k).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(k).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(k).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(k).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(k).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(k).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(k).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(k).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(k).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        ' Both are called only after the grid and txtnetamt have been refilled.
        paymentdetailstotal()
        invmodeamtshow()
        ' Focus goes to the results grid so the arrow keys and KeyUp item loading work straight
        ' away.
        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' Down arrow hands focus to the account name grid.
    ''' </summary>
    Private Sub txtsearchname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsearchname.KeyDown
        If e.KeyCode = Keys.Down Then
            DataGridView2accountname.Select()
        End If
    End Sub

    ''' <summary>
    ''' In MOB mode, digits 0–9 (codes 48–57), backspace (8) and '.' (46) are allowed and every
    ''' other key is suppressed, so typing "9a8" leaves "98". A second '.' is blocked once the text
    ''' contains one. Other search types are not filtered.
    ''' </summary>
    Private Sub txtsearchname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtsearchname.KeyPress
        If cmbsearchtype.Text = "MOB" Then
            If (Asc(e.KeyChar) > 47) And (Asc(e.KeyChar) < 58) Then
            Else
                If (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 46) Then
                    e.Handled = True
                End If
            End If
            If Asc(e.KeyChar) = 46 And txtsearchname.Text.Contains(".") Then
                e.Handled = True
            End If
        Else


        End If
    End Sub


End Class
