' Handles keys pressed in the credit-note register grid, using the current row's entry number in
' cell 4 as the key for every database lookup. Escape resets row colours and moves focus back to
' the start date picker. Down previews the note's lines in a side grid. Return and Delete open
' salewhosaleposcreditnote in update or delete mode, then fill its line grid from creditnotedetail
' and its header fields from creditnoteentry. All queries run on the shared connection cnt through
' the shared cmd and reader, and each reader is closed after its loop so the next command can open
' one. After any key other than Escape, labels on salewhosalepos are switched by whether its party
' name is a cash or counter sale.
Imports System.Data
Imports System.Data.OleDb
Partial Public Class pointofcreditnoteupdate
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button

    ''' <summary>
    ''' Despite its name, this handles KeyDown of DataGridView1registrationrpt. Escape excludes
    ''' every other branch. Any other key goes through the Down, Return and Delete tests in turn and
    ''' always reaches the label switch at the end, so even a letter key changes the salewhosalepos
    ''' labels.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Every row is visited, so black text is restored across the whole grid. A row counts
            ' as selected only when one of its first five cells is selected; a selected cell at
            ' index 5 or beyond does not count.
            For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
                If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                    ' Selected rows get a white background and black text. The others only get black
                    ' text, and their background is left as it was.
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                Else
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next
            ' Focus moves to the start date picker after the colour reset, so Escape leaves the
            ' grid.
            DateTimePicker1start.Select()
        Else
            If e.KeyCode = Keys.Down Then
                ' The details grid is shown and emptied before the query, so a failed query or an
                ' entry with no lines leaves it visible but blank.
                DataGridView1itemdetails.Show()
                DataGridView1itemdetails.Rows.Clear()
                Try
                    cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,salefree,disper1 from creditnotedetail  where entryno=?", cnt)
                    ' OleDb binds ? placeholders by position, so the parameter name has no effect
                    ' here. This is the only lookup that passes the entry number as a parameter;
                    ' the others build it into the SQL text through Val.
                    cmd.Parameters.AddWithValue("@entryno", DataGridView1registrationrpt.CurrentRow.Cells(4).Value)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        ' Quantity and free quantity are joined into one text cell, so 10 sold
                        ' with 2 free shows as 10+2. The discount percent goes to the sixth cell.
                        DataGridView1itemdetails.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4) & "+" & reader.Item(5), reader.Item(6))
                    Loop
                    reader.Close()
                Catch ex As Exception
                    ' The reader is closed here as well, so the shared reader is not left open on
                    ' cnt when the next command runs.
                    If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                    MsgBox(ex.Message)
                End Try
            End If
            If e.KeyCode = Keys.Return Then

                ' Making the editor owned by this form keeps it above this one and closes or
                ' minimises it with this one.
                AddOwnedForm(salewhosaleposcreditnote)
                salewhosaleposcreditnote.Show()
                ' Button visibility sets the editor's mode. Update shows Button2 and hides btndel,
                ' delete does the reverse, and both hide Button4.
                salewhosaleposcreditnote.Button4.Hide()
                salewhosaleposcreditnote.Button2.Show()
                salewhosaleposcreditnote.btndel.Hide()
                salewhosaleposcreditnote.lblupdate.Text = "UPDATE"
                ' Modes A, T and N run the same query and fill the grid the same way. For any
                ' other lblcalculation text, the line grid is neither cleared nor refilled, but
                ' the header below is still loaded.
                If salewhosaleposcreditnote.lblcalculation.Text = "A" Then
                    Try

                        salewhosaleposcreditnote.DataGridView1sale.Rows.Clear()
                        ' Val turns the cell text into a number before it goes into the SQL: 12
                        ' stays 12, while text with no leading digits becomes 0. Rows are ordered
                        ' by ascno, so lines come back in their stored sequence.
                        cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,amount," & _
                                               "totaldis,onamt,gstamt,netamt,0,salefree,expirydate,seriesname,amount,0,actualrate from creditnotedetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " order by ascno asc", cnt)
                        reader = cmd.ExecuteReader
                        Do While reader.Read
                            ' The grid takes 21 values from 20 columns. Query columns 0 to 14 fill
                            ' cells 0 to 14, and cell 15 is a literal 0. Expirydate and seriesname
                            ' shift to cells 16 and 17, cell 18 repeats amount (item 8), cell 19
                            ' takes the selected 0, and cell 20 gets actualrate. Changing the
                            ' column list or the grid's column order means changing this mapping.
                            salewhosaleposcreditnote.DataGridView1sale.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13), reader.Item(14), 0, reader.Item(15), reader.Item(16), reader.Item(8), reader.Item(18), reader.Item(19))
                        Loop
                        reader.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If

                If salewhosaleposcreditnote.lblcalculation.Text = "T" Then
                    Try

                        salewhosaleposcreditnote.DataGridView1sale.Rows.Clear()
                        cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,amount," & _
                                               "totaldis,onamt,gstamt,netamt,0,salefree,expirydate,seriesname,amount,0,actualrate from creditnotedetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " order by ascno asc", cnt)
                        reader = cmd.ExecuteReader
                        Do While reader.Read
                            salewhosaleposcreditnote.DataGridView1sale.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13), reader.Item(14), 0, reader.Item(15), reader.Item(16), reader.Item(8), reader.Item(18), reader.Item(19))
                        Loop
                        reader.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
                If salewhosaleposcreditnote.lblcalculation.Text = "N" Then
                    Try

                        salewhosaleposcreditnote.DataGridView1sale.Rows.Clear()
                        cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,amount," & _
                                               "totaldis,onamt,gstamt,netamt,0,salefree,expirydate,seriesname,amount,0,actualrate from creditnotedetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " order by ascno asc", cnt)
                        reader = cmd.ExecuteReader
                        Do While reader.Read
                            salewhosaleposcreditnote.DataGridView1sale.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13), reader.Item(14), 0, reader.Item(15), reader.Item(16), reader.Item(8), reader.Item(18), reader.Item(19))
                        Loop
                        reader.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If

                ' The count is taken after the load, so in an unrecognised calculation mode it
                ' reports whatever rows the grid already held.
                salewhosaleposcreditnote.lblnoofitem.Text = salewhosaleposcreditnote.DataGridView1sale.Rows.Count
                Try
                    Dim da5Pepurre As OleDb.OleDbDataAdapter
                    Dim ds8Pu As New DataSet
                    Dim cmdb8Pu As OleDb.OleDbCommandBuilder
                    Dim sstr8Pu As String
                    ' The header is fetched with the same Val-converted entry number as the lines,
                    ' so both refer to the same note.
                    sstr8Pu = "select * from creditnoteentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                    da5Pepurre = New OleDb.OleDbDataAdapter(sstr8Pu, cnt)
                    cmdb8Pu = New OleDb.OleDbCommandBuilder(da5Pepurre)
                    ' If no entry matches, Rows(0) throws. The Catch then shows the error and
                    ' leaves every header field as it was.
                    da5Pepurre.Fill(ds8Pu, "creditnoteentry")

                    ' Columns are read by ordinal from select *, so this mapping depends on the
                    ' table's column order; positions 1, 10, 15 to 17, 20 and 22 to 35 are
                    ' skipped. Fields are set one at a time, so a null column makes its Text
                    ' assignment fail, the Catch shows the error, and the fields after it keep
                    ' their old values.
                    salewhosaleposcreditnote.txtentryno.Text = ds8Pu.Tables(0).Rows(0).Item(0)
                    ' The invoice number comes from cell 1 of the register grid, not from the
                    ' header row.
                    salewhosaleposcreditnote.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                    salewhosaleposcreditnote.txtseries.Text = ds8Pu.Tables(0).Rows(0).Item(2)
                    salewhosaleposcreditnote.DateTimePicker3entry.Text = ds8Pu.Tables(0).Rows(0).Item(3)
                    salewhosaleposcreditnote.txttime.Text = ds8Pu.Tables(0).Rows(0).Item(4)
                    salewhosaleposcreditnote.txtname.Text = ds8Pu.Tables(0).Rows(0).Item(5)
                    salewhosaleposcreditnote.txtaddress1.Text = ds8Pu.Tables(0).Rows(0).Item(6)
                    salewhosaleposcreditnote.txtaddress2.Text = ds8Pu.Tables(0).Rows(0).Item(7)
                    salewhosaleposcreditnote.txtmobileno.Text = ds8Pu.Tables(0).Rows(0).Item(8)
                    salewhosaleposcreditnote.cmbsalesman.Text = ds8Pu.Tables(0).Rows(0).Item(9)
                    salewhosaleposcreditnote.txtamountfooter.Text = ds8Pu.Tables(0).Rows(0).Item(11)
                    salewhosaleposcreditnote.txtdisfooter.Text = ds8Pu.Tables(0).Rows(0).Item(12)
                    salewhosaleposcreditnote.txttaxamtfooter.Text = ds8Pu.Tables(0).Rows(0).Item(13)
                    salewhosaleposcreditnote.txtaddless.Text = ds8Pu.Tables(0).Rows(0).Item(14)
                    salewhosaleposcreditnote.txtrounded.Text = ds8Pu.Tables(0).Rows(0).Item(18)
                    salewhosaleposcreditnote.txtnetamt.Text = ds8Pu.Tables(0).Rows(0).Item(19)
                    salewhosaleposcreditnote.cmbbilltype.Text = ds8Pu.Tables(0).Rows(0).Item(21)
                    salewhosaleposcreditnote.txtonline.Text = ds8Pu.Tables(0).Rows(0).Item(36)
                    salewhosaleposcreditnote.cmbonlinetype.Text = ds8Pu.Tables(0).Rows(0).Item(37)
                    salewhosaleposcreditnote.txtcash.Text = ds8Pu.Tables(0).Rows(0).Item(38)
                    salewhosaleposcreditnote.RichTextBox2shipto.Text = ds8Pu.Tables(0).Rows(0).Item(39)

                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            ' Delete opens the same editor for viewing before deletion. The line grid is disabled,
            ' lblupdate is not set, lblnoofitem is not refreshed, and lblcalculation is not
            ' checked.
            If e.KeyCode = Keys.Delete Then
                AddOwnedForm(salewhosaleposcreditnote)
                salewhosaleposcreditnote.Show()
                salewhosaleposcreditnote.Button4.Hide()
                salewhosaleposcreditnote.Button2.Hide()
                salewhosaleposcreditnote.btndel.Show()
                salewhosaleposcreditnote.DataGridView1sale.Enabled = False
                Try
                    salewhosaleposcreditnote.DataGridView1sale.Rows.Clear()
                    ' This query differs from the update one. It selects itemnotes where the
                    ' update query has a literal 0 at index 13, stops at salefree, and has no
                    ' order by, so line order is whatever the database returns.
                    cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,amount," & _
                                           "totaldis,onamt,gstamt,netamt,itemnotes,salefree from creditnotedetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        ' Only the first 15 cells of each row are filled; the remaining cells keep
                        ' the grid's defaults.
                        salewhosaleposcreditnote.DataGridView1sale.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9), reader.Item(10), reader.Item(11), reader.Item(12), reader.Item(13), reader.Item(14))
                    Loop
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try



                Try
                    Dim da5Pepurre As OleDb.OleDbDataAdapter
                    Dim ds8Pu As New DataSet
                    Dim cmdb8Pu As OleDb.OleDbCommandBuilder
                    Dim sstr8Pu As String
                    ' The header load matches the Return branch, with the same ordinal mapping and
                    ' the same stop at the first failing field.
                    sstr8Pu = "select * from creditnoteentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                    da5Pepurre = New OleDb.OleDbDataAdapter(sstr8Pu, cnt)
                    cmdb8Pu = New OleDb.OleDbCommandBuilder(da5Pepurre)
                    da5Pepurre.Fill(ds8Pu, "creditnoteentry")

                    salewhosaleposcreditnote.txtentryno.Text = ds8Pu.Tables(0).Rows(0).Item(0)
                    salewhosaleposcreditnote.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                    salewhosaleposcreditnote.txtseries.Text = ds8Pu.Tables(0).Rows(0).Item(2)
                    salewhosaleposcreditnote.DateTimePicker3entry.Text = ds8Pu.Tables(0).Rows(0).Item(3)
                    salewhosaleposcreditnote.txttime.Text = ds8Pu.Tables(0).Rows(0).Item(4)
                    salewhosaleposcreditnote.txtname.Text = ds8Pu.Tables(0).Rows(0).Item(5)
                    salewhosaleposcreditnote.txtaddress1.Text = ds8Pu.Tables(0).Rows(0).Item(6)
                    salewhosaleposcreditnote.txtaddress2.Text = ds8Pu.Tables(0).Rows(0).Item(7)
                    salewhosaleposcreditnote.txtmobileno.Text = ds8Pu.Tables(0).Rows(0).Item(8)
                    salewhosaleposcreditnote.cmbsalesman.Text = ds8Pu.Tables(0).Rows(0).Item(9)
                    salewhosaleposcreditnote.txtamountfooter.Text = ds8Pu.Tables(0).Rows(0).Item(11)
                    salewhosaleposcreditnote.txtdisfooter.Text = ds8Pu.Tables(0).Rows(0).Item(12)
                    salewhosaleposcreditnote.txttaxamtfooter.Text = ds8Pu.Tables(0).Rows(0).Item(13)
                    salewhosaleposcreditnote.txtaddless.Text = ds8Pu.Tables(0).Rows(0).Item(14)
                    salewhosaleposcreditnote.txtrounded.Text = ds8Pu.Tables(0).Rows(0).Item(18)
                    salewhosaleposcreditnote.txtnetamt.Text = ds8Pu.Tables(0).Rows(0).Item(19)
                    salewhosaleposcreditnote.cmbbilltype.Text = ds8Pu.Tables(0).Rows(0).Item(21)
                    salewhosaleposcreditnote.txtonline.Text = ds8Pu.Tables(0).Rows(0).Item(36)
                    salewhosaleposcreditnote.cmbonlinetype.Text = ds8Pu.Tables(0).Rows(0).Item(37)
                    salewhosaleposcreditnote.txtcash.Text = ds8Pu.Tables(0).Rows(0).Item(38)
                    salewhosaleposcreditnote.RichTextBox2shipto.Text = ds8Pu.Tables(0).Rows(0).Item(39)

                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            ' This test reads salewhosalepos, not the credit-note editor. It matches only the five
            ' spellings listed, so a variant such as lower-case cash sale falls to the Else
            ' branch.
            If salewhosalepos.txtname.Text = "Cash Sale" Or salewhosalepos.txtname.Text = "Counter Sale" Or salewhosalepos.txtname.Text = "counter sale" Or salewhosalepos.txtname.Text = "CASH SALE" Or salewhosalepos.txtname.Text = "COUNTER SALE" Then
                salewhosalepos.Label11.Text = "Party Name"
                salewhosalepos.Label62.Show()
                salewhosalepos.Label62.Text = "Address"
            Else
                ' For any other name Label62 is hidden and Label11 reads Address instead of Party
                ' Name, so Label11's meaning flips between the two cases.
                salewhosalepos.Label62.Hide()
                salewhosalepos.Label11.Text = "Address"
            End If
        End If
    End Sub
End Class
