' Lets the user search purchase entries by mobile number, account name or address, browse each
' entry's item lines, open one entry in purwhosalepos for deletion, and export the result grid to
' Excel. Button7 fills DataGridView1registrationrpt and the running net total, then calls
' paymentdetailstotal and invmodeamtshow, then marks cancelled entries. Grid column 4 holds
' entryno, the key that the key-up, open and cancel-marking code all use against purchaseentry and
' purchaseentrydetail. Every query goes through the shared cmd, reader and cnt, and each reader is
' closed before the next command runs.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop

Partial Public Class pointofpurchaseupdate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Receives focus when Enter is pressed in the end date picker.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Its text picks the query in Button7 ("MOB", "NAME" or "ADDRESS"); any other text runs no
    ''' query and leaves the grid empty. In "MOB" mode it also turns on the key filter for
    ''' txtsearchname.
    ''' </summary>
    Friend WithEvents cmbsearchtype As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The value is matched exactly, with no wildcard, against the column chosen by cmbsearchtype.
    ''' </summary>
    Friend WithEvents txtsearchname As System.Windows.Forms.TextBox

    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown

    End Sub

    ''' <summary>
    ''' Enter moves on to the end date and Escape goes back to TextBox1, so the user can walk the
    ''' date range from the keyboard.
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
    ''' Enter moves to Button2 and Escape returns focus to the report grid.
    ''' </summary>
    Private Sub DateTimePicker1end_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1end.KeyDown

        If e.KeyCode = Keys.Enter Then

            Button2.Select()
        End If
        If e.KeyCode = Keys.Escape Then
            DataGridView1registrationrpt.Select()


        End If
    End Sub

    Private Sub DateTimePicker1end_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1end.ValueChanged

    End Sub


    ''' <summary>
    ''' Exports the grid to a new workbook. If any cell in the first grid row has an orange back
    ''' colour, only the orange-marked columns are written; otherwise every column is written.
    ''' Example: five columns with columns 1 and 3 orange gives headers only in A1 and B1.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim xlapp As New Excel.Application
        Dim xl As Excel.Workbook = xlapp.Workbooks.Add()
        Dim xlsheet As Excel.Worksheet = Nothing
        Try
            xlsheet = xl.ActiveSheet()
            xlsheet.Name = "ExportedFromDatGrid"
            Dim row As Integer = 1
            Dim col As Integer = 1
            ' Set to 0 or 1. A value of 1 means at least one column is marked orange and the
            ' export is limited to marked columns.
            Dim urnc_column As Integer = 0


            'Finding whether any column is marked as the URNC column
            For cols As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If Me.DataGridView1registrationrpt.Rows(0).Cells(cols).Style.BackColor = Color.Orange Then
                    urnc_column = 1
                End If
            Next


            ' col advances only when a header is written, so the exported columns are packed to
            ' the left with no blank gaps.
            For m As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If Me.DataGridView1registrationrpt.Rows(0).Cells(m).Style.BackColor = Color.Orange Then
                    If row = 1 Then
                        xlsheet.Cells(row, col) = DataGridView1registrationrpt.Columns(m).HeaderText
                    End If
                    col = col + 1
                End If
                If urnc_column = 0 Then
                    If row = 1 Then
                        xlsheet.Cells(row, col) = DataGridView1registrationrpt.Columns(m).HeaderText
                    End If
                    col = col + 1
                End If

            Next
            ' Data rows start on sheet row 2, under the headers, and each grid row's cells restart
            ' at sheet column 1.
            col = 1
            row = row + 1
            'store all the datagridview rows to worksheet
            For r As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For c As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    ' Row 0's colour decides the column for every data row, so the marking of
                    ' later rows is ignored.
                    If Me.DataGridView1registrationrpt.Rows(0).Cells(c).Style.BackColor = Color.Orange Then
                        If DataGridView1registrationrpt.Rows(r).Cells(c).Value <> Nothing Then

                            xlsheet.Cells(row, col) = DataGridView1registrationrpt.Rows(r).Cells(c).Value.ToString()
                            col = col + 1
                        Else
                            ' A cell whose value compares equal to Nothing is written as "0.00" so
                            ' the output columns stay aligned.
                            xlsheet.Cells(row, col) = "0.00"
                            col = col + 1
                        End If
                    End If
                    If urnc_column = 0 Then
                        If DataGridView1registrationrpt.Rows(r).Cells(c).Value <> Nothing Then
                            xlsheet.Cells(row, col) = DataGridView1registrationrpt.Rows(r).Cells(c).Value.ToString()
                            col = col + 1
                        Else
                            xlsheet.Cells(row, col) = "0.00"
                            col = col + 1
                        End If
                    End If
                Next
                col = 1
                row = row + 1
            Next
            ' The file is always saved as POS_REPORT.xlsx on the current user's desktop.
            xl.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\POS_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> POS REPORT")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs whether or not the export succeeded, so Excel is quit even after an error.
            xlapp.Quit()
            xl = Nothing
            xlapp = Nothing
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shades rows grey with white text where any of the first five cells is selected, and resets
    ''' other rows to white with black text. It then reloads the item-detail grid for the current
    ''' row's entryno.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp

        Dim totalrow As Integer
        For totalrow = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(totalrow).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(totalrow).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(totalrow).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(totalrow).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(totalrow).Cells(4).Selected = True Then

                DataGridView1registrationrpt.Rows(totalrow).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(totalrow).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(totalrow).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(totalrow).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next


        DataGridView1itemdetails.Show()
        DataGridView1itemdetails.Rows.Clear()
        ' The detail grid has already been cleared, so with no current row it simply stays empty.
        If DataGridView1registrationrpt.CurrentRow Is Nothing Then Exit Sub
        cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,salefree,disper1 from purchaseentrydetail  where entryno=?", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(4).Value)

        reader = cmd.ExecuteReader()
        While reader.Read
            ' The quantity cell joins sale quantity and free quantity as "qty+free", e.g. saleqty
            ' 10 and salefree 2 give "10+2".
            DataGridView1itemdetails.Rows.Add(reader(0), reader(1), reader(2), reader(3), (reader(4) & "+") & (reader(5)), reader(6))
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Opens purwhosalepos as an owned form in delete-only mode: save and update are hidden, delete
    ''' is shown and its item grid is disabled. Its item lines and header fields are then filled for
    ''' the selected entry.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Me.AddOwnedForm(purwhosalepos)
        purwhosalepos.Show()
        purwhosalepos.btnsave.Hide()
        purwhosalepos.btnupdate.Hide()
        purwhosalepos.btndel.Show()
        purwhosalepos.DataGridView1sale.Enabled = False
        Try
            purwhosalepos.DataGridView1sale.Rows.Clear()
            ' The entryno is passed through Val and joined into the SQL text. The literal 0 fills
            ' the fourteenth grid cell, just before salefree.
            cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,amount,totaldis,onamt,gstamt,netamt,0,salefree from purchaseentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read

                purwhosalepos.DataGridView1sale.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14))
            End While

            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try

            Dim ds As New DataSet
            Dim sql As String
            ' The header fields below are read by column position from select *, so they depend on
            ' the column order of purchaseentry. If no row matches, Rows(0) throws and the Catch
            ' shows the message.
            sql = "select * from purchaseentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
            Dim da As New OleDb.OleDbDataAdapter(sql, cnt)
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            da.Fill(ds, "purchaseentry")

            purwhosalepos.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
            ' The invoice number is copied from grid column 1 instead of from the dataset.
            purwhosalepos.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value()
            purwhosalepos.txtseries.Text = ds.Tables(0).Rows(0).Item(2)
            purwhosalepos.DateTimePicker3entry.Text = ds.Tables(0).Rows(0).Item(3)
            purwhosalepos.txttime.Text = ds.Tables(0).Rows(0).Item(4)
            purwhosalepos.txtname.Text = ds.Tables(0).Rows(0).Item(5)
            purwhosalepos.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
            purwhosalepos.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
            purwhosalepos.txtmobileno.Text = ds.Tables(0).Rows(0).Item(8)
            purwhosalepos.txtamountfooter.Text = ds.Tables(0).Rows(0).Item(11)
            purwhosalepos.txtdisfooter.Text = ds.Tables(0).Rows(0).Item(12)
            purwhosalepos.txttaxamtfooter.Text = ds.Tables(0).Rows(0).Item(13)
            purwhosalepos.txtaddless.Text = ds.Tables(0).Rows(0).Item(14)
            purwhosalepos.txtrounded.Text = ds.Tables(0).Rows(0).Item(18)
            purwhosalepos.txtnetamt.Text = ds.Tables(0).Rows(0).Item(19)
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the grid and total, runs the query chosen by cmbsearchtype, recolours rows by
    ''' selection, refreshes the payment and mode totals, and marks cancelled entries. Results are
    ''' newest first by entryno.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click


        Try
            DataGridView2accountname.Hide()

            ' The total restarts at 0 so each search sums only its own rows.
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            If cmbsearchtype.Text = "MOB" Then


                ' The MOB query returns literal zero columns so the grid's twelve cells are
                ' filled. address1 and address2 are joined with " , " into one cell.
                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,0,0,0 from purchaseentry where mobileno=? order by entryno desc", cnt)
                cmd.Parameters.AddWithValue("?", txtsearchname.Text)

                reader = cmd.ExecuteReader()
                While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & (reader(7)), reader(8), reader(9), reader(10), reader(11), reader(12))
                    ' Running total of netamt, rounded to 2 places at each step: 0 + 120.456 gives
                    ' 120.46, and then adding 10 gives 130.46.
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)

                End While
                reader.Close()
            End If

            If cmbsearchtype.Text = "NAME" Then


                ' NAME and ADDRESS fill only the first eight grid cells. ADDRESS below matches
                ' address1 only.
                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0 from purchaseentry where accountname=? order by entryno desc", cnt)
                cmd.Parameters.AddWithValue("?", txtsearchname.Text)

                reader = cmd.ExecuteReader()
                While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & (reader(7)), reader(8))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)

                End While
                reader.Close()
            End If

            If cmbsearchtype.Text = "ADDRESS" Then


                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0 from purchaseentry where address1=? order by entryno desc", cnt)
                cmd.Parameters.AddWithValue("?", txtsearchname.Text)

                reader = cmd.ExecuteReader()
                While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & (reader(7)), reader(8))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)

                End While
                reader.Close()
            End If
        Catch ex As Exception
            ' Closes a reader left open by a failed read, so the later commands on cnt can still
            ' run.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try

        For totalrow As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(totalrow).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(totalrow).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(totalrow).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(totalrow).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(totalrow).Cells(4).Selected = True Then

                DataGridView1registrationrpt.Rows(totalrow).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(totalrow).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(totalrow).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(totalrow).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next

        ' Called only after the grid and txtnetamt are filled, so both work on the new search
        ' result.
        paymentdetailstotal()
        invmodeamtshow()

        ' Runs one query per row. Any entry whose entrytype is "Cancel" gets a red invoice-number
        ' cell, and the IsDBNull check keeps null types from being compared.
        For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            cmd = New OleDbCommand("select entrytype from purchaseentry where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows(i).Cells(4).Value)
            reader = cmd.ExecuteReader()
            While reader.Read
                If Not IsDBNull(reader(0)) AndAlso reader(0) = "Cancel" Then
                    DataGridView1registrationrpt.Rows(i).Cells(1).Style.BackColor = Color.Red
                End If
            End While
            reader.Close()
        Next

        ' Returns focus to the grid so the KeyUp handler can start browsing item details at once.
        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' The Down arrow moves focus to DataGridView2accountname.
    ''' </summary>
    Private Sub txtsearchname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsearchname.KeyDown
        If e.KeyCode = Keys.Down Then
            DataGridView2accountname.Select()
        End If
    End Sub

    ''' <summary>
    ''' In "MOB" mode only digits (the characters between '/' and ':'), backspace (code 8) and a
    ''' single '.' are accepted; any other key is suppressed. Other modes accept every key.
    ''' </summary>
    Private Sub txtsearchname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtsearchname.KeyPress
        If cmbsearchtype.Text = "MOB" Then
            If (Asc(e.KeyChar) > Asc("/") And Asc(e.KeyChar) < Asc(":")) Then

            Else
                If (Not Asc(e.KeyChar) = 8) And Not Asc(e.KeyChar) = Asc(".") Then
                    e.Handled = True

                End If
            End If
            ' A second '.' is rejected: "12.5" cannot become "12.5.".
            If (Asc(e.KeyChar) = Asc(".") And txtsearchname.Text.Contains(".")) Then
                e.Handled = True

            End If
        Else

        End If
    End Sub
End Class
