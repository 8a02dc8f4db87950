' Lets the user browse sale entries in DataGridView1registrationrpt, export them to an Excel
' workbook and open one entry in the salewhosalepos form. Enter and Escape on the two date pickers
' move focus through the form. When the user releases a key in the list grid, the selected row is
' highlighted and its items load into DataGridView1itemdetails. Both the item lookup and the
' Button6 handler find the entry by the number in column 4 of the current row. They share the cmd,
' reader and cnt objects, so each reader is closed before the next command runs.
Imports Microsoft.Office.Interop
Partial Public Class salepointofsaleupdate
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1end As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' List of sale entries: column 4 holds the entry number used in every lookup below, and column
    ''' 1 holds the invoice number shown in the edit form.
    ''' </summary>
    Friend WithEvents DataGridView1registrationrpt As System.Windows.Forms.DataGridView
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1itemdetails As System.Windows.Forms.DataGridView

    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown

    End Sub


    ''' <summary>
    ''' Enter moves on to the end date. Escape returns to TextBox1, giving keyboard-only movement
    ''' through the filter fields.
    ''' </summary>
    Private Sub DateTimePicker1start_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1start.KeyDown
        If e.KeyCode = Keys.Enter Then

            DateTimePicker1end.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            TextBox1.Select()
        End If
    End Sub

    Private Sub DateTimePicker1start_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1start.ValueChanged

    End Sub

    ''' <summary>
    ''' Enter moves to Button2 and Escape jumps into the entry list, continuing the focus chain from
    ''' the start date.
    ''' </summary>
    Private Sub DateTimePicker1end_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1end.KeyDown

        If e.KeyCode = Keys.Enter Then
            Button2.Select()

        ElseIf e.KeyCode = Keys.Escape Then
            DataGridView1registrationrpt.Select()


        End If
    End Sub

    Private Sub DateTimePicker1end_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1end.ValueChanged

    End Sub



    ''' <summary>
    ''' Writes the list grid to a new Excel workbook and saves it on the desktop as POS_REPORT.xlsx.
    ''' Row 0's cell colours decide which columns are exported, so the grid needs at least one row.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim app As Excel._Application = New Excel.ApplicationClass

        Dim workbook As Excel._Workbook = app.Workbooks.Add(Type.Missing)
        Dim worksheet As Excel._Worksheet = Nothing
        Try
            worksheet = workbook.ActiveSheet

            worksheet.Name = "ExportedFromDatGrid"

            Dim StartCol As Integer = 1
            Dim StartRow As Integer = 1
            Dim j As Integer
            Dim i As Integer
            Dim count As Integer = 0


            ' If any cell in row 0 is orange, count becomes 1 and only the orange columns are
            ' exported. If none is, count stays 0 and every column is exported.
            For j = 0 To DataGridView1registrationrpt.Columns.Count - 1


                If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                    count = 1

                End If

            Next
            ' Header pass on worksheet row 1. For example, with five columns and only columns 1
            ' and 3 orange, their header texts go to A1 and B1. With no orange columns, all five
            ' headers fill A1 to E1.
            For i = 0 To DataGridView1registrationrpt.Columns.Count - 1

                If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    If StartRow = 1 Then
                        worksheet.Cells(StartRow, StartCol) = DataGridView1registrationrpt.Columns(i).HeaderText
                    End If
                    StartCol += 1
                End If
                ' The two branches never both run for one column, because count is 0 only when no
                ' column is orange. StartCol therefore advances once per exported column.
                If count = 0 Then
                    If StartRow = 1 Then
                        worksheet.Cells(StartRow, StartCol) = DataGridView1registrationrpt.Columns(i).HeaderText
                    End If
                    StartCol += 1
                End If


            Next

            ' Data starts on worksheet row 2, beginning again at the first column.
            StartCol = 1
            StartRow += 1


            Dim k As Integer
            ' Uses the same column choice as the header pass, so each value lands under its own
            ' header.
            For k = 0 To DataGridView1registrationrpt.Rows.Count - 1
                Dim m As Integer
                For m = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    If DataGridView1registrationrpt.Rows(0).Cells(m).Style.BackColor = Color.Orange Then
                        ' Empty cells are written as "0.00" instead of being left blank, which
                        ' keeps amount columns numeric-looking.
                        If DataGridView1registrationrpt.Rows(k).Cells(m).Value <> Nothing Then
                            worksheet.Cells(StartRow, StartCol) = DataGridView1registrationrpt.Rows(k).Cells(m).Value.ToString()
                            StartCol += 1

                        Else
                            worksheet.Cells(StartRow, StartCol) = "0.00"
                            StartCol += 1
                        End If
                    End If
                    If count = 0 Then

                        If DataGridView1registrationrpt.Rows(k).Cells(m).Value <> Nothing Then
                            worksheet.Cells(StartRow, StartCol) = DataGridView1registrationrpt.Rows(k).Cells(m).Value.ToString()
                            StartCol += 1

                        Else
                            worksheet.Cells(StartRow, StartCol) = "0.00"
                            StartCol += 1
                        End If
                    End If
                Next
                ' Each grid row becomes one worksheet row, beginning again at column A.
                StartCol = 1
                StartRow += 1
            Next
            workbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\POS_REPORT.xlsx", Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, 1, Type.Missing, Type.Missing, Type.Missing, Type.Missing)
            MessageBox.Show("Export Successfull-> POS REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Quits Excel and drops every reference. The forced collection and the wait for
            ' finalizers let the COM wrappers be released, so the Excel process can end.
            app.Quit()
            worksheet = Nothing
            workbook = Nothing
            app = Nothing
            GC.Collect()
            GC.WaitForPendingFinalizers()
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Highlights the selected row and loads that entry's items. This runs on key release, after
    ''' arrow keys have already moved the selection.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp

        Dim k As Integer
        For k = 0 To DataGridView1registrationrpt.Rows.Count - 1

            ' A row counts as selected when any of its first five cells is selected. It turns gray
            ' with white text, and every other row goes back to white with black text.
            If DataGridView1registrationrpt.Rows(k).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(k).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(k).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(k).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(k).Cells(4).Selected = True Then

                DataGridView1registrationrpt.Rows(k).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(k).DefaultCellStyle.ForeColor = Color.White

            Else
                DataGridView1registrationrpt.Rows(k).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(k).DefaultCellStyle.ForeColor = Color.Black

            End If


        Next
        DataGridView1itemdetails.Show()
        DataGridView1itemdetails.Rows.Clear()
        ' The detail grid has already been shown and cleared, so with no current row it stays
        ' empty.
        If DataGridView1registrationrpt.CurrentRow Is Nothing Then Exit Sub
        cmd = New OleDb.OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,salefree,disper1 from salewhosaledetail  where entryno=?", cnt)
        cmd.Parameters.AddWithValue("@entryno", DataGridView1registrationrpt.CurrentRow.Cells(4).Value)
        reader = cmd.ExecuteReader
        While reader.Read = True
            ' Quantity and free quantity are joined as text. For example, saleqty 10 and salefree
            ' 2 show as "10+2".
            DataGridView1itemdetails.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4) & "+" & reader(5), reader(6))

        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Opens the current entry in salewhosalepos in a delete-only mode. Save and update are hidden
    ''' and the item grid is disabled, so the user can view the entry or delete it.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.AddOwnedForm(salewhosalepos)

        salewhosalepos.Show()
        salewhosalepos.btnsave.Hide()
        salewhosalepos.btnupdate.Hide()
        salewhosalepos.btndel.Show()
        salewhosalepos.DataGridView1sale.Enabled = False
        Try
            salewhosalepos.DataGridView1sale.Rows.Clear()
            ' Reads 15 detail columns in the same order as the sale grid's columns, so reader(0)
            ' to reader(14) map one-to-one onto the added row.
            cmd = New OleDb.OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,amount,totaldis,onamt,gstamt,netamt,itemnotes,salefree from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read = True

                salewhosalepos.DataGridView1sale.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14))

            End While
            reader.Close()
        Catch ex As Exception
            ' Closes a reader left open by a failed read, so the shared reader does not block the
            ' next command on cnt.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

        Try

            Dim asdfsa As New DataSet
            Dim sql As String = "select * from saleentrywho where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
            Dim adap As New OleDb.OleDbDataAdapter(sql, cnt)
            Dim builder As New OleDb.OleDbCommandBuilder(adap)
            adap.Fill(asdfsa, "saleentrywho")
            ' Header fields are taken by column position from the first saleentrywho row. An entry
            ' number with no header row raises an exception, which the Catch shows as a message.
            salewhosalepos.txtentryno.Text = asdfsa.Tables(0).Rows(0).Item(0)
            ' The invoice number comes from the list grid's column 1, not from the saleentrywho
            ' row.
            salewhosalepos.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
            salewhosalepos.txtseries.Text = asdfsa.Tables(0).Rows(0).Item(2)
            salewhosalepos.DateTimePicker3entry.Text = asdfsa.Tables(0).Rows(0).Item(3)
            salewhosalepos.txttime.Text = asdfsa.Tables(0).Rows(0).Item(4)
            salewhosalepos.txtname.Text = asdfsa.Tables(0).Rows(0).Item(5)
            salewhosalepos.txtaddress1.Text = asdfsa.Tables(0).Rows(0).Item(6)
            salewhosalepos.txtaddress2.Text = asdfsa.Tables(0).Rows(0).Item(7)
            salewhosalepos.txtmobileno.Text = asdfsa.Tables(0).Rows(0).Item(8)
            salewhosalepos.txtamountfooter.Text = asdfsa.Tables(0).Rows(0).Item(11)
            salewhosalepos.txtdisfooter.Text = asdfsa.Tables(0).Rows(0).Item(12)
            salewhosalepos.txttaxamtfooter.Text = asdfsa.Tables(0).Rows(0).Item(13)
            salewhosalepos.txtaddless.Text = asdfsa.Tables(0).Rows(0).Item(14)
            salewhosalepos.txtrounded.Text = asdfsa.Tables(0).Rows(0).Item(18)
            salewhosalepos.txtnetamt.Text = asdfsa.Tables(0).Rows(0).Item(19)
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Only these five exact spellings count as a walk-in sale, so a mixed-case "Cash sale"
        ' falls to the Else branch. Walk-in entries relabel Label11 as "Party Name" and show
        ' Label62 as "Address". Other entries hide Label62 and label Label11 "Address".
        If salewhosalepos.txtname.Text = "Cash Sale" Or salewhosalepos.txtname.Text = "Counter Sale" Or salewhosalepos.txtname.Text = "counter sale" Or salewhosalepos.txtname.Text = "CASH SALE" Or salewhosalepos.txtname.Text = "COUNTER SALE" Then
            salewhosalepos.Label11.Text = "Party Name"
            salewhosalepos.Label62.Show()
            salewhosalepos.Label62.Text = "Address"

        Else
            salewhosalepos.Label62.Hide()
            salewhosalepos.Label11.Text = "Address"
        End If
    End Sub


End Class
