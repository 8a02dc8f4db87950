' Handles key presses on the estimate register grid. Escape resets row colours and moves focus to
' the start-date picker. Down lists the current entry's item lines in a side grid. Enter and
' Delete open the estimate editor form in update or delete mode. Both fill the editor's sale grid
' from salewholsaleestmatedetail and its header fields from saleentrywhoest, keyed by the entry
' number in column 4 of the current register row. The shared cmd, reader and cnt fields carry
' every query. After any key, captions on the salewhosalepos form are relabelled from its customer
' name.
Partial Class estimateoutpointofsaleupdate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each key branch is a separate If on a different KeyCode, so at most one of them runs per
    ''' press, and the caption block at the end runs for every key, handled or not.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.Escape Then
            For x As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                ' A row counts as selected when any of its first five cells is selected. Selected
                ' rows get a white background and other rows get black text, so colours set
                ' elsewhere on the other property stay as they are.
                If DataGridView1registrationrpt.Rows(x).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(x).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(x).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(x).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(x).Cells(4).Selected = True Then
                    DataGridView1registrationrpt.Rows(x).DefaultCellStyle.BackColor = Color.White
                Else
                    DataGridView1registrationrpt.Rows(x).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next

            ' Focus leaves the grid so further key presses no longer reach this handler.
            DateTimePicker1start.Select()
        End If

        If e.KeyCode = Keys.Down Then
            DataGridView1itemdetails.Show()
            ' The side grid is emptied before each refill, so pressing Down repeatedly shows only
            ' the current entry's lines.
            DataGridView1itemdetails.Rows.Clear()
            cmd = New OleDb.OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,salefree,disper1 from salewholsaleestmatedetail " & _
            " where entryno=?", cnt)
            ' OleDb binds the ? placeholder by position, so the "@entryno" name is only a label
            ' and the value is the register row's entry number.
            cmd.Parameters.AddWithValue("@entryno", DataGridView1registrationrpt.CurrentRow.Cells(4).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read

                ' Quantity and free quantity share one display cell: saleqty 10 with salefree 2
                ' shows as "10+2".
                DataGridView1itemdetails.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4) & "+" & reader(5), reader(6))

            Loop
            reader.Close()
        End If
        If e.KeyCode = Keys.Enter Then

            ' Making the editor an owned form keeps it above this form and minimizes or closes it
            ' together with this form; only the update button is left visible.
            AddOwnedForm(estimateoutwhosalepos)
            estimateoutwhosalepos.Show()
            estimateoutwhosalepos.btnsave.Hide()
            estimateoutwhosalepos.btnupdate.Show()
            estimateoutwhosalepos.btndel.Hide()
            estimateoutwhosalepos.lblupdate.Text = "UPDATE"

            ' The editor's lblcalculation picks which column fills the ninth grid cell: "A" uses
            ' amount, "T" uses onamt and "N" uses netamt, with the other columns the same in all
            ' three queries. Any other value runs no query and leaves the grid as it was.
            If estimateoutwhosalepos.lblcalculation.Text = "A" Then
                Try
                    estimateoutwhosalepos.DataGridView1sale.Rows.Clear()
                    ' The entry number is concatenated through Val, so text that is not numeric
                    ' becomes 0. Rows are ordered by ascno to keep their stored line order.
                    cmd = New OleDb.OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,amount,totaldis,onamt,gstamt,netamt,itemnotes,salefree,expirydate,seriesname,amount,actualrate,godownbranch,ascno from salewholsaleestmatedetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " order by ascno asc", cnt)
                    reader = cmd.ExecuteReader

                    Do While reader.Read
                        ' Builds 22 cells: columns 0 to 14 in order, a literal 0 in cell 16,
                        ' expirydate and seriesname, column 8 again, then actualrate, godownbranch
                        ' and ascno. Column 17 is read but not placed.
                        estimateoutwhosalepos.DataGridView1sale.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), 0, reader(15), reader(16), reader(8), reader(18), reader(19), reader(20))
                    Loop
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            If estimateoutwhosalepos.lblcalculation.Text = "T" Then
                Try
                    estimateoutwhosalepos.DataGridView1sale.Rows.Clear()
                    ' With onamt selected in the ninth position, onamt fills both the ninth and
                    ' eleventh cells.
                    cmd = New OleDb.OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,onamt,totaldis,onamt,gstamt,netamt,itemnotes,salefree,expirydate,seriesname,amount,actualrate,godownbranch,ascno from salewholsaleestmatedetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " order by ascno asc", cnt)
                    reader = cmd.ExecuteReader
                    Do While reader.Read

                        estimateoutwhosalepos.DataGridView1sale.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), 0, reader(15), reader(16), reader(8), reader(18), reader(19), reader(20))
                    Loop
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            If estimateoutwhosalepos.lblcalculation.Text = "N" Then
                Try
                    estimateoutwhosalepos.DataGridView1sale.Rows.Clear()
                    ' With netamt selected in the ninth position, netamt fills both the ninth and
                    ' thirteenth cells.
                    cmd = New OleDb.OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,netamt,totaldis,onamt,gstamt,netamt,itemnotes,salefree,expirydate,seriesname,amount,actualrate,godownbranch,ascno from salewholsaleestmatedetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " order by ascno asc", cnt)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        estimateoutwhosalepos.DataGridView1sale.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), 0, reader(15), reader(16), reader(8), reader(18), reader(19), reader(20))
                    Loop
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If


            ' Counts the rows now in the editor grid, which includes earlier rows when no
            ' calculation branch ran.
            estimateoutwhosalepos.lblnoofitem.Text = estimateoutwhosalepos.DataGridView1sale.Rows.Count
            Try

                Dim ds As New DataSet
                Dim sql As String
                ' The header fields below are read by column position, so reordering the table's
                ' columns shifts every field. With no header row, Rows(0) throws and the Catch
                ' shows the error and leaves the editor partly filled.
                sql = "select * from saleentrywhoest where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                Dim da As New OleDb.OleDbDataAdapter(sql, cnt)
                Dim cb As New OleDb.OleDbCommandBuilder(da)
                da.Fill(ds, "saleentrywhoest")

                ' Each header value is converted to text on assignment, so a database null in any
                ' of these columns throws and jumps to the Catch with the later fields unfilled.
                estimateoutwhosalepos.txtentryno.Text = ds.Tables(0).Rows(0)(0)
                ' The invoice number comes from column 1 of the register grid, not from the header
                ' row.
                estimateoutwhosalepos.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                estimateoutwhosalepos.txtseries.Text = ds.Tables(0).Rows(0)(2)
                ' Assigning Text makes the picker parse the stored value as a date string; a value
                ' it cannot parse throws into the Catch.
                estimateoutwhosalepos.DateTimePicker3entry.Text = ds.Tables(0).Rows(0)(3)
                estimateoutwhosalepos.txttime.Text = ds.Tables(0).Rows(0)(4)
                estimateoutwhosalepos.txtname.Text = ds.Tables(0).Rows(0)(5)
                estimateoutwhosalepos.txtaddress1.Text = ds.Tables(0).Rows(0)(6)
                estimateoutwhosalepos.txtaddress2.Text = ds.Tables(0).Rows(0)(7)
                estimateoutwhosalepos.txtmobileno.Text = ds.Tables(0).Rows(0)(8)
                estimateoutwhosalepos.cmbsalesman.Text = ds.Tables(0).Rows(0)(9)
                estimateoutwhosalepos.txtnotesbill.Text = ds.Tables(0).Rows(0)(10)

                estimateoutwhosalepos.txtamountfooter.Text = ds.Tables(0).Rows(0)(11)
                estimateoutwhosalepos.txtdisfooter.Text = ds.Tables(0).Rows(0)(12)
                estimateoutwhosalepos.txttaxamtfooter.Text = ds.Tables(0).Rows(0)(13)
                estimateoutwhosalepos.txtaddless.Text = ds.Tables(0).Rows(0)(14)
                ' Only header columns 0, 2 to 14, 18, 19, 21 and 36 to 39 reach the editor; the
                ' rest are not shown.
                estimateoutwhosalepos.txtrounded.Text = ds.Tables(0).Rows(0)(18)
                estimateoutwhosalepos.txtnetamt.Text = ds.Tables(0).Rows(0)(19)
                estimateoutwhosalepos.cmbbilltype.Text = ds.Tables(0).Rows(0)(21)
                estimateoutwhosalepos.txtonline.Text = ds.Tables(0).Rows(0)(36)
                estimateoutwhosalepos.cmbonlinetype.Text = ds.Tables(0).Rows(0)(37)
                estimateoutwhosalepos.txtcash.Text = ds.Tables(0).Rows(0)(38)
                estimateoutwhosalepos.RichTextBox2shipto.Text = ds.Tables(0).Rows(0)(39)

                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If


        If e.KeyCode = Keys.Delete Then
            ' Delete mode shows only the delete button and disables the sale grid, so the lines
            ' can be viewed but not edited. Unlike the Enter branch, lblupdate is not set here.
            AddOwnedForm(estimateoutwhosalepos)
            estimateoutwhosalepos.Show()
            estimateoutwhosalepos.btnsave.Hide()
            estimateoutwhosalepos.btnupdate.Hide()
            estimateoutwhosalepos.btndel.Show()
            estimateoutwhosalepos.DataGridView1sale.Enabled = False
            Try
                estimateoutwhosalepos.DataGridView1sale.Rows.Clear()
                ' This query has no ascno ordering and selects 18 columns, so lines appear in the
                ' order the provider returns them.
                cmd = New OleDb.OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,amount,totaldis,onamt,gstamt,netamt,itemnotes,salefree,expirydate,seriesname,amount from salewholsaleestmatedetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read

                    ' Each row gets 19 cells, matching the first 19 of the update layout, without
                    ' actualrate, godownbranch or ascno.
                    estimateoutwhosalepos.DataGridView1sale.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), 0, reader(15), reader(16), reader(8))

                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try

                Dim ds As New DataSet
                Dim sql As String
                ' The header load repeats the Enter branch, so the two copies must be changed
                ' together to keep the forms consistent.
                sql = "select * from saleentrywhoest where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                Dim da As New OleDb.OleDbDataAdapter(sql, cnt)
                Dim cb As New OleDb.OleDbCommandBuilder(da)
                da.Fill(ds, "saleentrywhoest")

                estimateoutwhosalepos.txtentryno.Text = ds.Tables(0).Rows(0)(0)
                estimateoutwhosalepos.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                estimateoutwhosalepos.txtseries.Text = ds.Tables(0).Rows(0)(2)
                estimateoutwhosalepos.DateTimePicker3entry.Text = ds.Tables(0).Rows(0)(3)
                estimateoutwhosalepos.txttime.Text = ds.Tables(0).Rows(0)(4)
                estimateoutwhosalepos.txtname.Text = ds.Tables(0).Rows(0)(5)
                estimateoutwhosalepos.txtaddress1.Text = ds.Tables(0).Rows(0)(6)
                estimateoutwhosalepos.txtaddress2.Text = ds.Tables(0).Rows(0)(7)
                estimateoutwhosalepos.txtmobileno.Text = ds.Tables(0).Rows(0)(8)
                estimateoutwhosalepos.cmbsalesman.Text = ds.Tables(0).Rows(0)(9)
                estimateoutwhosalepos.txtnotesbill.Text = ds.Tables(0).Rows(0)(10)

                estimateoutwhosalepos.txtamountfooter.Text = ds.Tables(0).Rows(0)(11)
                estimateoutwhosalepos.txtdisfooter.Text = ds.Tables(0).Rows(0)(12)
                estimateoutwhosalepos.txttaxamtfooter.Text = ds.Tables(0).Rows(0)(13)
                estimateoutwhosalepos.txtaddless.Text = ds.Tables(0).Rows(0)(14)
                estimateoutwhosalepos.txtrounded.Text = ds.Tables(0).Rows(0)(18)
                estimateoutwhosalepos.txtnetamt.Text = ds.Tables(0).Rows(0)(19)
                estimateoutwhosalepos.cmbbilltype.Text = ds.Tables(0).Rows(0)(21)
                estimateoutwhosalepos.txtonline.Text = ds.Tables(0).Rows(0)(36)
                estimateoutwhosalepos.cmbonlinetype.Text = ds.Tables(0).Rows(0)(37)
                estimateoutwhosalepos.txtcash.Text = ds.Tables(0).Rows(0)(38)
                estimateoutwhosalepos.RichTextBox2shipto.Text = ds.Tables(0).Rows(0)(39)

                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        End If

        ' Looks at salewhosalepos, a different form from the editor filled above. Only these five
        ' exact spellings count as a walk-in customer, so a spelling such as "Cash sale" falls to
        ' the Else.
        If salewhosalepos.txtname.Text = "Cash Sale" Or salewhosalepos.txtname.Text = "Counter Sale" Or salewhosalepos.txtname.Text = "counter sale" Or salewhosalepos.txtname.Text = "CASH SALE" Or salewhosalepos.txtname.Text = "COUNTER SALE" Then
            ' For a walk-in name, Label11 reads "Party Name" and Label62 is shown as "Address".
            ' Otherwise Label62 is hidden and Label11 itself reads "Address".
            salewhosalepos.Label11.Text = "Party Name"
            salewhosalepos.Label62.Show()
            salewhosalepos.Label62.Text = "Address"
        Else
            salewhosalepos.Label62.Hide()
            salewhosalepos.Label11.Text = "Address"
        End If

    End Sub

End Class
