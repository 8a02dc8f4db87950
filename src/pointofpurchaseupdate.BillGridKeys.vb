' Turns key presses on the purchase bill list grid into actions on the bill in the current row,
' whose entry number is read from cell 4. Escape resets row colours and sends focus back to the
' start date picker. Down lists that bill's item lines in a second grid. Enter and Delete first
' check that the bill is not marked cancelled, then open purwhosalepos in update or delete mode
' and fill its item grid and header fields from purchaseentrydetail and purchaseentry. F4 hands
' the bill to billcancelsetup. All branches reuse the class-level cmd, reader and cnt objects.
Imports System.Data.OleDb
Partial Public Class pointofpurchaseupdate
    Inherits Form

    ''' <summary>
    ''' The key checks are separate If blocks rather than ElseIf, but one KeyDown event carries a
    ''' single KeyCode, so at most one branch runs.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.Escape Then
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1

                ' A row counts as selected when any of its first five cells is selected; later
                ' cells are not checked.
                Dim selectedRows As Boolean = DataGridView1registrationrpt.Rows(i).Cells(0).Selected Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected
                If selectedRows Then
                    ' The two branches set different properties: selected rows get a white
                    ' background and other rows get black text, so neither branch undoes the
                    ' other's change.
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                Else
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next
            DateTimePicker1start.Select()

        End If
        If e.KeyCode = Keys.Down Then
            ' The details grid is shown and emptied before the current-row check, so with no
            ' current row it stays visible and empty.
            DataGridView1itemdetails.Show()
            DataGridView1itemdetails.Rows.Clear()
            If DataGridView1registrationrpt.CurrentRow Is Nothing Then Exit Sub

            ' OleDb binds ? placeholders by position, so the "@entryno" name given below plays no
            ' part in matching.
            cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,salefree,disper1 from purchaseentrydetail  where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@entryno", DataGridView1registrationrpt.CurrentRow.Cells(4).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read()
                ' Quantity and free quantity share one cell as text, so saleqty 10 and salefree 2
                ' appear as "10+2".
                DataGridView1itemdetails.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4) & "+" & reader(5), reader(6))
            Loop
            reader.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            ' Any row whose entrytype is "Cancel" ends the handler before the edit form opens; the
            ' IsDBNull test keeps a null entrytype from reaching the string comparison.
            cmd = New OleDbCommand("select entrytype from purchaseentry where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@entryno", DataGridView1registrationrpt.CurrentRow.Cells(4).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read()
                If Not IsDBNull(reader(0)) AndAlso reader(0) = "Cancel" Then
                    MsgBox("Sorry Bill Cancel So No Any Action ")
                    Exit Sub
                End If
            Loop
            reader.Close()
            ' Making purwhosalepos an owned form keeps it above this form and lets it be minimized
            ' and closed along with it.
            AddOwnedForm(purwhosalepos)
            purwhosalepos.Show()
            ' Only the update button is left visible, and the label marks the form as being in
            ' update mode.
            purwhosalepos.btnsave.Hide()
            purwhosalepos.btnupdate.Show()
            purwhosalepos.btndel.Hide()
            purwhosalepos.lblupdate.Text = "UPDATE"
            ' The calculation mode picks which stored amount goes into grid column 8. Mode A puts
            ' amount there, T puts onamt and N puts netamt; all three put amount into column 20.
            ' The mode checks are not exclusive, so the grid is cleared at the start of each one
            ' that matches.
            If salewhosalepos.lblcalculation.Text = "A" Then
                Try
                    purwhosalepos.DataGridView1sale.Rows.Clear()
                    ' Val turns the entry number cell into a number before it is joined into the
                    ' query text, and ordering by ascno reloads the lines in their saved sequence.
                    cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,amount,totaldis,onamt,gstamt,netamt,0,salefree,expirydate,seriesname,salerate,traderate,godownbranch,ascno from purchaseentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " order by ascno asc", cnt)
                    reader = cmd.ExecuteReader
                    Do While reader.Read()
                        ' The grid gets 23 values. Column 13 holds the query's constant 0 and
                        ' column 15 a literal 0. In this mode the selected list has no second
                        ' amount field, so reader(8), which is amount here, is added again at
                        ' column 20.
                        purwhosalepos.DataGridView1sale.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), 0, reader(15), reader(16), reader(17), reader(18), reader(8), reader(19), reader(20))
                    Loop
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If

            If purwhosalepos.lblcalculation.Text = "T" Then
                Try
                    purwhosalepos.DataGridView1sale.Rows.Clear()
                    cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,onamt,totaldis,onamt,gstamt,netamt,0,salefree,expirydate,seriesname,salerate,traderate,amount,godownbranch,ascno from purchaseentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " order by ascno asc", cnt)
                    reader = cmd.ExecuteReader
                    Do While reader.Read()
                        purwhosalepos.DataGridView1sale.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), 0, reader(15), reader(16), reader(17), reader(18), reader(19), reader(20), reader(21))
                    Loop
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If

            If purwhosalepos.lblcalculation.Text = "N" Then
                Try
                    purwhosalepos.DataGridView1sale.Rows.Clear()
                    cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,netamt,totaldis,onamt,gstamt,netamt,0,salefree,expirydate,seriesname,salerate,traderate,amount,godownbranch,ascno from purchaseentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " order by ascno asc", cnt)
                    reader = cmd.ExecuteReader
                    Do While reader.Read()
                        purwhosalepos.DataGridView1sale.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), 0, reader(15), reader(16), reader(17), reader(18), reader(19), reader(20), reader(21))
                    Loop
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            ' If no calculation mode matched, the grid was never cleared, and this count reflects
            ' whatever rows it already held.
            purwhosalepos.lblnoofitem.Text = purwhosalepos.DataGridView1sale.Rows.Count
            Try
                Dim sdset As DataSet = New DataSet()
                ' The header row is read with select *, so each field below is taken by column
                ' position and depends on the table's column order. Positions 9, 10 and 20 are not
                ' used.
                Dim sstr As String = "select * from purchaseentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                Dim sdat As OleDbDataAdapter = New OleDbDataAdapter(sstr, cnt)
                Dim scmd As OleDbCommandBuilder = New OleDbCommandBuilder(sdat)

                ' Only the first returned row is read. If no row comes back, Rows(0) throws and
                ' the empty Catch leaves the form's header fields unchanged.
                sdat.Fill(sdset, "purchaseentry")
                purwhosalepos.txtentryno.Text = sdset.Tables(0).Rows(0).Item(0)
                ' The invoice number comes from grid cell 1, not from the purchaseentry row, and
                ' fills both invoice boxes.
                purwhosalepos.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                purwhosalepos.txtinvnopur.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                purwhosalepos.txtseries.Text = sdset.Tables(0).Rows(0).Item(2)
                purwhosalepos.DateTimePicker3entry.Text = sdset.Tables(0).Rows(0).Item(3)
                purwhosalepos.txttime.Text = sdset.Tables(0).Rows(0).Item(4)
                purwhosalepos.txtname.Text = sdset.Tables(0).Rows(0).Item(5)
                purwhosalepos.txtaddress1.Text = sdset.Tables(0).Rows(0).Item(6)
                purwhosalepos.txtaddress2.Text = sdset.Tables(0).Rows(0).Item(7)
                purwhosalepos.txtmobileno.Text = sdset.Tables(0).Rows(0).Item(8)

                purwhosalepos.txtamountfooter.Text = sdset.Tables(0).Rows(0).Item(11)
                purwhosalepos.txtdisfooter.Text = sdset.Tables(0).Rows(0).Item(12)
                purwhosalepos.txttaxamtfooter.Text = sdset.Tables(0).Rows(0).Item(13)
                purwhosalepos.txtaddless.Text = sdset.Tables(0).Rows(0).Item(14)
                purwhosalepos.txtfrieghtamt.Text = sdset.Tables(0).Rows(0).Item(15)
                purwhosalepos.txtdisperfoot.Text = sdset.Tables(0).Rows(0).Item(16)
                purwhosalepos.txtdisperamtfoot.Text = sdset.Tables(0).Rows(0).Item(17)
                purwhosalepos.txtrounded.Text = sdset.Tables(0).Rows(0).Item(18)
                purwhosalepos.txtnetamt.Text = sdset.Tables(0).Rows(0).Item(19)

                purwhosalepos.cmbbilltype.Text = sdset.Tables(0).Rows(0).Item(21)
                ' The online amount is taken from column 36, so the table must have at least 37
                ' columns for this line to succeed.
                purwhosalepos.txtonline.Text = sdset.Tables(0).Rows(0).Item(36)

                reader.Close()
            Catch ex As Exception

            End Try

        End If
        ' Delete uses the same cancelled-bill check as Enter, then opens the form with only the
        ' delete button showing.
        If e.KeyCode = Keys.Delete Then
            cmd = New OleDbCommand("select entrytype from purchaseentry where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@entryno", DataGridView1registrationrpt.CurrentRow.Cells(4).Value)
            reader = cmd.ExecuteReader
            Do While reader.Read()
                If Not IsDBNull(reader(0)) AndAlso reader(0) = "Cancel" Then
                    MsgBox("Sorry Bill Cancel So No Any Action ")
                    Exit Sub
                End If
            Loop
            reader.Close()
            AddOwnedForm(purwhosalepos)
            purwhosalepos.Show()
            purwhosalepos.btnsave.Hide()
            purwhosalepos.btnupdate.Hide()
            purwhosalepos.btndel.Show()
            ' The item grid is disabled in this mode, so lines can be viewed but not edited before
            ' deletion.
            purwhosalepos.DataGridView1sale.Enabled = False
            Try
                purwhosalepos.DataGridView1sale.Rows.Clear()
                ' This query uses a fixed column set with no calculation-mode choice, so column 8
                ' always holds amount. With no order by, the lines come back in whatever order the
                ' provider returns them.
                cmd = New OleDbCommand("select productname,batchno,mrprate,purrate,saleqty,disper1,disamt1,gstper,amount,totaldis,onamt,gstamt,netamt,0,salefree,salerate,traderate from purchaseentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read()
                    ' The 18 values are columns 0 to 14, a literal 0, then salerate and traderate,
                    ' so expiry, series and godown columns stay empty here.
                    purwhosalepos.DataGridView1sale.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(9), reader(10), reader(11), reader(12), reader(13), reader(14), 0, reader(15), reader(16))
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                Dim sdset As DataSet = New DataSet()
                Dim sstr As String = "select * from purchaseentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                Dim sdat As OleDbDataAdapter = New OleDbDataAdapter(sstr, cnt)
                Dim scmd As OleDbCommandBuilder = New OleDbCommandBuilder(sdat)

                ' The header fields below use the same positional mapping as the update branch,
                ' but cmbbilltype and txtonline are not filled in this mode.
                sdat.Fill(sdset, "purchaseentry")
                purwhosalepos.txtentryno.Text = sdset.Tables(0).Rows(0).Item(0)
                purwhosalepos.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                purwhosalepos.txtinvnopur.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                purwhosalepos.txtseries.Text = sdset.Tables(0).Rows(0).Item(2)
                purwhosalepos.DateTimePicker3entry.Text = sdset.Tables(0).Rows(0).Item(3)
                purwhosalepos.txttime.Text = sdset.Tables(0).Rows(0).Item(4)
                purwhosalepos.txtname.Text = sdset.Tables(0).Rows(0).Item(5)
                purwhosalepos.txtaddress1.Text = sdset.Tables(0).Rows(0).Item(6)
                purwhosalepos.txtaddress2.Text = sdset.Tables(0).Rows(0).Item(7)
                purwhosalepos.txtmobileno.Text = sdset.Tables(0).Rows(0).Item(8)

                purwhosalepos.txtamountfooter.Text = sdset.Tables(0).Rows(0).Item(11)
                purwhosalepos.txtdisfooter.Text = sdset.Tables(0).Rows(0).Item(12)
                purwhosalepos.txttaxamtfooter.Text = sdset.Tables(0).Rows(0).Item(13)
                purwhosalepos.txtaddless.Text = sdset.Tables(0).Rows(0).Item(14)
                purwhosalepos.txtfrieghtamt.Text = sdset.Tables(0).Rows(0).Item(15)
                purwhosalepos.txtdisperfoot.Text = sdset.Tables(0).Rows(0).Item(16)
                purwhosalepos.txtdisperamtfoot.Text = sdset.Tables(0).Rows(0).Item(17)
                purwhosalepos.txtrounded.Text = sdset.Tables(0).Rows(0).Item(18)
                purwhosalepos.txtnetamt.Text = sdset.Tables(0).Rows(0).Item(19)

                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

        ' F4 does not check whether the bill is already cancelled. It passes entry number (cell
        ' 4), account name (cell 3) and amount (cell 2) to the cancel form.
        If e.KeyCode = Keys.F4 Then

            AddOwnedForm(billcancelsetup)
            billcancelsetup.Show()
            ' "PUR" and "PUR-POP" are the entry type and opener codes that billcancelsetup
            ' receives for this screen.
            billcancelsetup.lblentrytype.Text = "PUR"
            billcancelsetup.lblbillno.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
            billcancelsetup.lblaccountname.Text = DataGridView1registrationrpt.CurrentRow.Cells(3).Value
            billcancelsetup.lblbillamt.Text = DataGridView1registrationrpt.CurrentRow.Cells(2).Value
            billcancelsetup.lblopenbilltype.Text = "PUR-POP"

        End If
    End Sub
End Class
