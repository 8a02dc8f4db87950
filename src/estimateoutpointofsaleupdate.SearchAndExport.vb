' Lets the user find wholesale estimate entries by mobile number, account name or first address
' line. It lists the matches with a running net total, shows each entry's item lines as the
' selection moves, opens one entry in estimateoutwhosalepos with only delete left visible, and
' exports the listing to an Excel workbook. Every query builds a new parameterized OleDbCommand on
' the class's shared cnt, cmd and reader members and closes reader when done; Button6 and Button7
' also close it in their Catch blocks. Column 4 of DataGridView1registrationrpt holds entryno,
' which the detail view and the edit form both read, so Button7 must fill that grid before those
' handlers have anything to work on.
Imports System.Data.OleDb

Partial Public Class estimateoutpointofsaleupdate
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Its Text must equal "MOB", "NAME" or "ADDRESS" exactly for Button7 to run a query, and "MOB"
    ''' also limits what can be typed into txtsearchname.
    ''' </summary>
    Friend WithEvents cmbsearchtype As System.Windows.Forms.ComboBox
    Friend WithEvents txtsearchname As System.Windows.Forms.TextBox

    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown

    End Sub

    ''' <summary>
    ''' Enter and Escape move focus through the search controls: Enter goes from the start date to
    ''' the end date and then to Button2, while Escape jumps to TextBox1 or to the result grid.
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

    Private Sub DateTimePicker1end_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1end.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button2.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            DataGridView1registrationrpt.Select()
        End If
    End Sub

    Private Sub DateTimePicker1end_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1end.ValueChanged

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Builds a new workbook in a new Excel instance, and the Finally quits that instance
        ' whether the export succeeds or fails.
        Dim ExcelApp As New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim WorkBook As Microsoft.Office.Interop.Excel._Workbook = ExcelApp.Workbooks.Add
        Dim WorkSheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing

        Try
            WorkSheet = WorkBook.ActiveSheet
            WorkSheet.Name = "ExportedFromDatGrid"
            ' flagcol becomes 1 when any column's first-row cell is orange; only orange-marked
            ' columns are then exported, otherwise every column is. Because Rows(0) is read, an
            ' empty grid throws here and the Catch shows the message. Example: with three columns
            ' and only the second marked orange, A1 gets that column's header and each later row
            ' gets only that column's value in column A.
            Dim flagcol As Integer
            flagcol = 0
            For index As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(index).Style.BackColor = Color.Orange Then
                    flagcol = 1
                End If
            Next

            Dim row_index As Integer
            row_index = 1
            Dim cal_index As Integer
            cal_index = 1
            ' Since flagcol is 1 exactly when an orange column exists, at most one of the two
            ' blocks writes for any column, so headers are packed left to right in row 1 with no
            ' gaps.
            For index As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1

                If DataGridView1registrationrpt.Rows(0).Cells(index).Style.BackColor = Color.Orange Then
                    If row_index = 1 Then WorkSheet.Cells(row_index, cal_index) = DataGridView1registrationrpt.Columns(index).HeaderText
                    cal_index = cal_index + 1
                End If

                If flagcol = 0 Then
                    If row_index = 1 Then WorkSheet.Cells(row_index, cal_index) = DataGridView1registrationrpt.Columns(index).HeaderText
                    cal_index = cal_index + 1
                End If
            Next

            ' Data starts on worksheet row 2, and cal_index restarts at 1 for every grid row so
            ' each row is written from column A.
            cal_index = 1
            row_index = row_index + 1
            For rowIndex As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For colIndex As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    If DataGridView1registrationrpt.Rows(0).Cells(colIndex).Style.BackColor = Color.Orange Then
                        ' Cells whose value compares equal to Nothing are written as the text
                        ' "0.00" instead of being skipped, which keeps every exported row as wide
                        ' as the header row.
                        If DataGridView1registrationrpt.Rows(rowIndex).Cells(colIndex).Value <> Nothing Then
                            WorkSheet.Cells(row_index, cal_index) = DataGridView1registrationrpt.Rows(rowIndex).Cells(colIndex).Value.ToString()
                            cal_index = cal_index + 1
                        Else
                            WorkSheet.Cells(row_index, cal_index) = "0.00"
                            cal_index = cal_index + 1
                        End If
                    End If

                    If flagcol = 0 Then
                        If DataGridView1registrationrpt.Rows(rowIndex).Cells(colIndex).Value <> Nothing Then
                            WorkSheet.Cells(row_index, cal_index) = DataGridView1registrationrpt.Rows(rowIndex).Cells(colIndex).Value.ToString()
                            cal_index = cal_index + 1
                        Else
                            WorkSheet.Cells(row_index, cal_index) = "0.00"
                            cal_index = cal_index + 1
                        End If
                    End If
                Next
                cal_index = 1
                row_index = row_index + 1
            Next

            ' Saves as POS_REPORT.xlsx on the current user's desktop, and the name is fixed, so
            ' every export targets the same file.
            WorkBook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\" & "POS_REPORT" & ".xlsx", Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlNoChange)
            MessageBox.Show("Export Successfull-> " & "POS REPORT")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ExcelApp.Quit()
            WorkBook = Nothing
            ExcelApp = Nothing
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Close()
    End Sub


    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp


        ' A row turns gray with white text when any of its first five cells is selected and white
        ' with black text otherwise, so the grid needs at least five columns or Cells.Item(4)
        ' throws.
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells.Item(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells.Item(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells.Item(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells.Item(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next

        ' The item grid is cleared and refilled on every key release, and with no current row it
        ' stays visible but empty.
        DataGridView1itemdetails.Show()
        DataGridView1itemdetails.Rows.Clear()
        If DataGridView1registrationrpt.CurrentRow Is Nothing Then Exit Sub

        ' Item lines come from salewholsaleestmatedetail for the entryno held in column 4 of the
        ' current row. Quantity and free quantity share one cell, so saleqty 10 with salefree 2
        ' shows as "10+2".
        cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,salefree,disper1 from salewholsaleestmatedetail  where entryno=?", cnt)
        cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.CurrentRow.Cells(4).Value)
        reader = cmd.ExecuteReader
        Do While reader.Read
            With DataGridView1itemdetails.Rows
                .Add(reader(0), reader(1), reader(2), reader(3), reader(4) & "+" & reader(5), reader(6))
            End With
        Loop
        reader.Close()
    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Opens estimateoutwhosalepos as a form owned by this one, hides its save and update
        ' buttons, shows delete and disables its sale grid, so the entry can be viewed or deleted
        ' but not edited.
        Me.AddOwnedForm(estimateoutwhosalepos)
        estimateoutwhosalepos.Show()

        estimateoutwhosalepos.btnsave.Hide()
        estimateoutwhosalepos.btnupdate.Hide()
        estimateoutwhosalepos.btndel.Show()
        estimateoutwhosalepos.DataGridView1sale.Enabled = False

        Try
            estimateoutwhosalepos.DataGridView1sale.Rows.Clear()
            ' Each detail row is added as 19 cell values: the first 15 query columns in order, a
            ' literal 0, expirydate, seriesname, then amount (reader(8)) again; the eighteenth
            ' selected column is not read. Val turns the grid's entryno into a number before it is
            ' bound.
            cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,amount,totaldis,onamt,gstamt,netamt,itemnotes,salefree,expirydate,seriesname,amount from salewholsaleestmatedetail where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read
                With estimateoutwhosalepos.DataGridView1sale.Rows
                    .Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), 0, reader(15), reader(16), reader(8))
                End With
            Loop
            reader.Close()
        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
        Try
            Dim namedt As New DataSet
            Dim sqlstring As String

            ' The form's header fields are filled by column position from this row, so they depend
            ' on the table's column order; positions 1, 9, 10 and 15 to 17 are not copied.
            sqlstring = "select * from saleentrywhoest where entryno=?"

            Dim da As New OleDbDataAdapter(sqlstring, cnt)
            da.SelectCommand.Parameters.AddWithValue("?", Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value))

            Dim builder As OleDbCommandBuilder
            builder = New OleDbCommandBuilder(da)
            da.Fill(namedt, "saleentrywhoest")

            ' If no header row matches, Rows(0) throws and the Catch skips the rest and shows the
            ' error as a message.
            estimateoutwhosalepos.txtentryno.Text = namedt.Tables(0).Rows(0)(0)
            ' The invoice number is taken from column 1 of the selected grid row, not from the
            ' header query.
            estimateoutwhosalepos.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
            estimateoutwhosalepos.txtseries.Text = namedt.Tables(0).Rows(0)(2)
            estimateoutwhosalepos.DateTimePicker3entry.Text = namedt.Tables(0).Rows(0)(3)
            estimateoutwhosalepos.txttime.Text = namedt.Tables(0).Rows(0)(4)
            estimateoutwhosalepos.txtname.Text = namedt.Tables(0).Rows(0)(5)
            estimateoutwhosalepos.txtaddress1.Text = namedt.Tables(0).Rows(0)(6)
            estimateoutwhosalepos.txtaddress2.Text = namedt.Tables(0).Rows(0)(7)
            estimateoutwhosalepos.txtmobileno.Text = namedt.Tables(0).Rows(0)(8)

            estimateoutwhosalepos.txtamountfooter.Text = namedt.Tables(0).Rows(0)(11)
            estimateoutwhosalepos.txtdisfooter.Text = namedt.Tables(0).Rows(0)(12)
            estimateoutwhosalepos.txttaxamtfooter.Text = namedt.Tables(0).Rows(0)(13)
            estimateoutwhosalepos.txtaddless.Text = namedt.Tables(0).Rows(0)(14)
            estimateoutwhosalepos.txtrounded.Text = namedt.Tables(0).Rows(0)(18)
            estimateoutwhosalepos.txtnetamt.Text = namedt.Tables(0).Rows(0)(19)

            reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Only the exact texts "MOB", "NAME" and "ADDRESS" run a query; any other choice leaves
        ' the grid empty and the total at 0.
        Try
            DataGridView2accountname.Hide()
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            If cmbsearchtype.Text = "MOB" Then
                ' MOB rows carry twelve cells, including payment mode and received amounts, while
                ' NAME and ADDRESS rows carry eight. In all three searches address1 and address2
                ' are merged into one cell as "address1 , address2", and a literal 0 fills the
                ' eighth cell. Matches are listed newest entryno first.
                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,cashreceiveamt,otherreceiveamt,otherrectype from saleentrywhoest where mobileno=? order by entryno desc", cnt)
                cmd.Parameters.AddWithValue("?", txtsearchname.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    With DataGridView1registrationrpt.Rows
                        .Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                        ' Keeps a running total of netamt, rounded to two places after each row,
                        ' by reading back with Val the text written on the previous pass: rows of
                        ' 100.25 and 50.5 leave 150.75.
                        txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + (reader(2)), 2)
                    End With
                Loop
                reader.Close()
            End If

            If cmbsearchtype.Text = "NAME" Then
                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0 from saleentrywhoest where accountname=? order by entryno desc", cnt)
                cmd.Parameters.AddWithValue("?", txtsearchname.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    With DataGridView1registrationrpt.Rows
                        .Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8))
                        txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + (reader(2)), 2)
                    End With
                Loop
                reader.Close()
            End If

            If cmbsearchtype.Text = "ADDRESS" Then
                ' ADDRESS compares only address1 and needs an exact match.
                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,mobileno,address1,address2,0 from saleentrywhoest where address1=? order by entryno desc", cnt)
                cmd.Parameters.AddWithValue("?", txtsearchname.Text)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    With DataGridView1registrationrpt.Rows
                        .Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8))
                        txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + (reader(2)), 2)
                    End With
                Loop
                reader.Close()
            End If

        Catch ex As Exception
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
        ' Same highlight pass as the key-up handler, applied to the newly loaded rows; it runs
        ' even after a failed query.
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells.Item(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells.Item(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells.Item(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells.Item(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        invmodeamtshow()
        paymentdetailstotal()
        DataGridView1registrationrpt.Select()
    End Sub

    Private Sub txtsearchname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsearchname.KeyDown
        ' The Down arrow moves focus to the account-name grid, which Button7 hides again on each
        ' search.
        If e.KeyCode = Keys.Down Then
            DataGridView2accountname.Select()
        End If
    End Sub

    Private Sub txtsearchname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtsearchname.KeyPress
        ' In MOB mode only digits (codes 48 to 57), backspace (8) and a period (46) get through,
        ' and a second period is rejected once the text already holds one; other search types
        ' accept any key.
        If cmbsearchtype.Text = "MOB" Then
            If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
            ElseIf Not Asc(e.KeyChar) = 8 And Not Asc(e.KeyChar) = 46 Then
                e.Handled = True
            End If

            If Asc(e.KeyChar) = 46 And txtsearchname.Text.Contains(".") Then
                e.Handled = True
            End If
        Else

        End If
    End Sub
End Class
