' Saves a quotation into the quatationentry and quatationdetails tables, and keeps the item grid
' and footer totals recalculated while the user edits. saleetrywhosetup reads the next entry
' number and the next number for the chosen series. Then, inside one OleDb transaction on cnt, it
' updates the series counter, inserts the header and inserts one detail row per grid row,
' committing only after the last row. On failure it rolls back, shows the error and sets erroshow
' to 1. The grid's CellValidating, CellValueChanged and CellValidated events all lead to
' middleedit, which recomputes each row and the footers and writes the net into txtnetamt, which
' the save later stores.
Imports System.Data.OleDb
Partial Public Class quotationentry
    Inherits System.Windows.Forms.Form

    Sub saleetrywhosetup()
        Dim tr As OleDbTransaction = Nothing

        Try
            ' The next entry number is one above the highest stored. On an empty table MAX returns
            ' NULL, so the DBNull branch starts numbering at 1.
            cmd = New OleDbCommand("select max(entryno)+1 from quatationentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    txtentryno.Text = 1
                Else
                    txtentryno.Text = reader.Item(0)
                End If
            End While
            reader.Close()
            ' Same pattern for the per-series number: only rows whose invname equals txtseries
            ' count, and a series with no stored number yields NULL and so starts at 1. The value
            ' shown in txtinvno is what gets written back as the counter below.
            cmd = New OleDbCommand("select max(invno+1) from invno where invname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtseries.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) = True Then
                    txtinvno.Text = 1
                Else
                    txtinvno.Text = reader.Item(0)
                End If
            End While
            reader.Close()
            ' The series counter is stored before the header insert, in one transaction with the
            ' header and lines, so a failed save below gives this number back.
            tr = cnt.BeginTransaction()
            cmd = New OleDbCommand("update invno set invno=? where invname=?", cnt)
            cmd.Transaction = tr
            ' OleDb binds ? placeholders by position, not by name, so the AddWithValue calls must
            ' follow the placeholders' order in the SQL text.
            cmd.Parameters.AddWithValue("?", txtinvno.Text)
            cmd.Parameters.AddWithValue("?", txtseries.Text)
            cmd.ExecuteNonQuery()
            ' The header columns are positional. Each ? is filled from the parameters below in
            ' order, while fixed fields (zeros, the SALE-W tag and the paid amount) are spliced
            ' straight into the text. Because + binds tighter than &, Val(txtcash.Text) +
            ' Val(txtonline.Text) is summed before splicing, so cash 300 and online 200 store 500.
            ' Adding or moving a column means editing this string and the parameter list together.
            cmd = New OleDbCommand("insert into quatationentry values(?" _
            & ",?" _
            & ",?" _
            & ",?" _
            & ",?" _
            & ",?" _
            & ",?" _
            & ",?" _
            & ",?" _
            & ",'" & 0 & "'" _
            & ",'" & 0 & "'" _
            & ",?" _
            & ",?" _
            & ",?" _
            & ",?" _
            & "," & 0 _
            & "," & 0 _
            & "," & 0 _
            & ",?" _
            & ",?" _
            & "," & Val(txtcash.Text) + Val(txtonline.Text) _
            & ",?" _
            & ",'" & 0 _
            & "','" & 0 _
            & "','" & 0 _
            & "',?" _
            & ",'" & 0 _
            & "','" & 0 _
            & "','" & "SALE-W" _
            & "','" & 0 _
            & "','" & 0 _
            & "','" & 0 _
            & "','" & 0 _
            & "','" & 0 _
            & "','" & 0 _
            & "','" & 0 _
            & "',?" _
            & ",?" _
            & ",?" _
            & ",?" _
       & ")", cnt)
            ' Every command in the save must carry tr. A command run on cnt without it fails while
            ' the transaction is open.
            cmd.Transaction = tr
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            cmd.Parameters.AddWithValue("?", txtinvno.Text)
            cmd.Parameters.AddWithValue("?", txtseries.Text)
            ' The date is stored as the picker's displayed text, so its format follows the
            ' picker's format setting.
            cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
            cmd.Parameters.AddWithValue("?", txttime.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtaddress1.Text)
            cmd.Parameters.AddWithValue("?", txtaddress2.Text)
            cmd.Parameters.AddWithValue("?", txtmobileno.Text)
            cmd.Parameters.AddWithValue("?", txtamountfooter.Text)
            cmd.Parameters.AddWithValue("?", txtdisfooter.Text)
            cmd.Parameters.AddWithValue("?", txttaxamtfooter.Text)
            cmd.Parameters.AddWithValue("?", txtaddless.Text)
            cmd.Parameters.AddWithValue("?", txtrounded.Text)
            cmd.Parameters.AddWithValue("?", txtnetamt.Text)
            cmd.Parameters.AddWithValue("?", cmbbilltype.Text)
            ' The user name is read from the label on the accountwork form.
            cmd.Parameters.AddWithValue("?", accountwork.lblusername.Text)
            cmd.Parameters.AddWithValue("?", txtonline.Text)
            cmd.Parameters.AddWithValue("?", cmbonlinetype.Text)
            cmd.Parameters.AddWithValue("?", txtcash.Text)
            cmd.Parameters.AddWithValue("?", txtgstno.Text)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            ' tr is still Nothing when a number read fails before BeginTransaction, so only an
            ' opened transaction is rolled back. A rollback also undoes the counter update. After
            ' a commit or rollback the transaction's Connection is Nothing, so the check also
            ' keeps it from being rolled back twice.
            If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
            MsgBox(ex.Message)
            MsgBox("<-- Please Check sale Entery -->")
            ' erroshow = 1 is the only failure signal this method leaves. It exits before
            ' lblnoofitem is updated.
            erroshow = 1
            Exit Sub

        End Try
        ' The detail rows share the header's transaction, so a failure on any row also discards
        ' the header and the counter change.
        Try
            Dim i As Integer

            For i = 0 To DataGridView1sale.Rows.Count - 1
                ' The first value is the 1-based line number i + 1. The spliced value is line
                ' total (cell 12) divided by quantity (cell 4), or 0 when quantity is 0: a total
                ' of 118 over quantity 2 gives 59.
                cmd = New OleDbCommand("insert into quatationdetails values(" & i + 1 & ",?" _
                                       & ",?" _
                                       & ",?" _
                                       & ",?" _
                                       & ",?" _
                                       & "," & 0 _
                                       & ",?" _
                                       & ",?" _
                                       & ",?" _
                                       & ",?" _
                                       & ",?" _
                                       & ",?" _
                                       & ",?" _
                                       & ",?" _
                                       & "," & IIf(Val(DataGridView1sale.Rows(i).Cells(4).Value) = 0, 0, Val(DataGridView1sale.Rows(i).Cells(12).Value) / Val(DataGridView1sale.Rows(i).Cells(4).Value)) _
                                       & ",?" _
                                       & "," & 0 _
                                       & "," & 0 _
                                       & "," & 0 _
                                       & "," & 0 _
                                       & ",?" _
                                       & ",?" _
                                       & ",?" _
                                       & ",?" _
                                       & "," & 1 _
                                       & ",?" _
                                       & ",?" _
                                       & "," & 0 _
                                       & ",'" & 0 _
                                       & "'," & 0 _
                                       & ",?" _
                                       & ",?" _
                                       & "," & 0 _
                                       & ")", cnt)
                cmd.Transaction = tr
                ' Parameters follow placeholder order, not cell order. They are cells 0 to 6, then
                ' 8, 9 and 10, then 7 and 11. After those come the date, line total, entry number,
                ' date again, customer name, cell 17, quantity again, and cells 14, 13 and 14.
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(1).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(2).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(3).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(5).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(6).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(8).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(9).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(10).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(7).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(11).Value))
                cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(12).Value))
                ' The entry number ties each detail row to the header inserted above.
                cmd.Parameters.AddWithValue("?", txtentryno.Text)
                cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(17).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(4).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(14).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(13).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(i).Cells(14).Value))

                cmd.ExecuteNonQuery()
            Next
            ' The commit comes only after every row has been inserted, so a partial quotation is
            ' never kept.
            tr.Commit()
        Catch ex As Exception
            If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
            MsgBox(ex.Message)
            MsgBox("<-- Please Check sale details Entery -->")
            erroshow = 1
            Exit Sub

        End Try
        ' The item count is shown only after a successful commit.
        lblnoofitem.Text = DataGridView1sale.Rows.Count
    End Sub

    ''' <summary>
    ''' GroupBox5 is visible exactly while CheckBox2 is checked.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            GroupBox5.Show()
        Else
            GroupBox5.Hide()
        End If
    End Sub

    ''' <summary>
    ''' By now the edited value is committed, so this recompute sees it.
    ''' </summary>
    Private Sub DataGridView1_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1sale.CellValidated
        middleedit()
    End Sub
    ' Set while middleedit or middlecalsettle runs, so the CellValueChanged raised by their own
    ' cell writes does not start middleedit again over the footers being summed.
    Private middleeditrunning As Boolean
    ''' <summary>
    ''' Rebuilds every row and all footer totals from scratch instead of adjusting for the edited
    ''' cell, so repeated calls from several events give the same result.
    ''' </summary>
    Sub middleedit()

        ' Cleared on every call, even when the recompute is skipped, so a rounding chosen before
        ' an edit is dropped.
        ckhroundedoff.Checked = False

        ' With CheckBox4 unchecked, the grid and footers keep whatever values they already hold.
        If CheckBox4.Checked = True And Not middleeditrunning Then
            middleeditrunning = True

            ' All totals restart at zero, because the loop below adds into them.
            txtamountfooter.Text = 0
            txtdisfooter.Text = 0
            txttaxamtfooter.Text = 0
            lblbillamt.Text = 0
            lblreturn.Text = 0
            totalamtreturn = 0
            totaldisreturn = 0
            totaltaxreturn = 0
            netamtreturn = 0
            Dim i As Integer

            For i = 0 To DataGridView1sale.Rows.Count - 1

                If DataGridView1sale.Rows(i).Cells(17).Value <> "RETURN" Then

                    ' Per row: amount = rate × qty; discount = amount × dis% / 100 + dis amt;
                    ' taxable = amount − discount; tax = taxable × tax% / 100; total = taxable +
                    ' tax. For example, rate 50 and qty 2 give 100; dis 10% plus 5 gives 15;
                    ' taxable is 85; tax at 18% is 15.3; total is 100.3.
                    DataGridView1sale.Rows(i).Cells(8).Value = Val(DataGridView1sale.Rows(i).Cells(3).Value) * Val(DataGridView1sale.Rows(i).Cells(4).Value)
                    DataGridView1sale.Rows(i).Cells(9).Value = Val(DataGridView1sale.Rows(i).Cells(8).Value) * Val(DataGridView1sale.Rows(i).Cells(5).Value) / 100 + Val(DataGridView1sale.Rows(i).Cells(6).Value)
                    DataGridView1sale.Rows(i).Cells(10).Value = Val(DataGridView1sale.Rows(i).Cells(8).Value) - Val(DataGridView1sale.Rows(i).Cells(9).Value)
                    DataGridView1sale.Rows(i).Cells(11).Value = Val(DataGridView1sale.Rows(i).Cells(10).Value) * Val(DataGridView1sale.Rows(i).Cells(7).Value) / 100
                    DataGridView1sale.Rows(i).Cells(12).Value = Val(DataGridView1sale.Rows(i).Cells(10).Value) + Val(DataGridView1sale.Rows(i).Cells(11).Value)

                    ' Only rows whose cell 17 is not exactly "RETURN" feed the sale footers.
                    txtamountfooter.Text = Val(txtamountfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(8).Value)
                    txtdisfooter.Text = Val(txtdisfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(9).Value)
                    txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(DataGridView1sale.Rows(i).Cells(11).Value)
                End If

                ' Return rows use the same formulas but add into separate return totals, so they
                ' reduce the net instead of raising it.
                If DataGridView1sale.Rows(i).Cells(17).Value = "RETURN" Then

                    DataGridView1sale.Rows(i).Cells(8).Value = Val(DataGridView1sale.Rows(i).Cells(3).Value) * Val(DataGridView1sale.Rows(i).Cells(4).Value)
                    DataGridView1sale.Rows(i).Cells(9).Value = Val(DataGridView1sale.Rows(i).Cells(8).Value) * Val(DataGridView1sale.Rows(i).Cells(5).Value) / 100 + Val(DataGridView1sale.Rows(i).Cells(6).Value)
                    DataGridView1sale.Rows(i).Cells(10).Value = Val(DataGridView1sale.Rows(i).Cells(8).Value) - Val(DataGridView1sale.Rows(i).Cells(9).Value)
                    DataGridView1sale.Rows(i).Cells(11).Value = Val(DataGridView1sale.Rows(i).Cells(10).Value) * Val(DataGridView1sale.Rows(i).Cells(7).Value) / 100
                    DataGridView1sale.Rows(i).Cells(12).Value = Val(DataGridView1sale.Rows(i).Cells(10).Value) + Val(DataGridView1sale.Rows(i).Cells(11).Value)


                    totalamtreturn = Val(totalamtreturn) + Val(DataGridView1sale.Rows(i).Cells(8).Value)
                    totaldisreturn = Val(totaldisreturn) + Val(DataGridView1sale.Rows(i).Cells(9).Value)
                    totaltaxreturn = Val(totaltaxreturn) + Val(DataGridView1sale.Rows(i).Cells(11).Value)
                End If
            Next
            ' The return net is amount + tax − discount, rounded to 3 places. Returns of 200, tax
            ' 36 and discount 20 give 216.
            netamtreturn = Math.Round(Val(totalamtreturn) + Val(totaltaxreturn) - Val(totaldisreturn), 3)
            ' txtaddless is added only on the sale side. Amount 1000, tax 180, discount 100 and
            ' add/less 5 give 1085.
            netamtfinal = Math.Round(Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) - Val(txtdisfooter.Text) + Val(txtaddless.Text), 3)
            lblreturn.Text = netamtreturn
            lblbillamt.Text = netamtfinal
            ' The net is the bill minus returns, e.g. 1085 − 216 = 869.
            txtnetamt.Text = netamtfinal - netamtreturn
            ' This is reset only here, at the end of a completed pass.
            middleeditrunning = False

        End If

    End Sub

    Private Sub DataGridView1_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1sale.CellValidating

        If e.ColumnIndex = 2 Then
            ' Only a cell the user has edited is checked; a cell left untouched passes even if its
            ' value is not numeric.
            If DataGridView1sale.IsCurrentCellDirty Then
                If Not IsNumeric(e.FormattedValue) Then
                    ' Cancelling keeps focus in the cell until a number is entered.
                    e.Cancel = True
                    MsgBox("SORRY MRP ALLOW NUMBER ONLY")
                End If
            End If
        End If

        If e.ColumnIndex = 3 Then
            If DataGridView1sale.IsCurrentCellDirty Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY SALE RATE ALLOW NUMBER ONLY")
                End If
            End If
        End If

        If e.ColumnIndex = 4 Then
            If DataGridView1sale.IsCurrentCellDirty Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY QTY ALLOW NUMBER ONLY")
                End If
            End If
        End If
        If e.ColumnIndex = 5 Then
            If DataGridView1sale.IsCurrentCellDirty Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY DIS%1 ALLOW NUMBER ONLY")
                End If
            End If
        End If

        If e.ColumnIndex = 6 Then
            If DataGridView1sale.IsCurrentCellDirty Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY DIS AMT ALLOW NUMBER ONLY")
                End If
            End If
        End If

        If e.ColumnIndex = 7 Then
            If DataGridView1sale.IsCurrentCellDirty Then
                If Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    MsgBox("SORRY TAX% ALLOW NUMBER ONLY")
                End If
            End If
        End If

        ' This runs even when validation was cancelled. It works from the stored cell values,
        ' which do not yet include the text being validated. The CellValueChanged and
        ' CellValidated handlers recompute after the commit.
        middleedit()
    End Sub

    ''' <summary>
    ''' This also fires for middleedit's own writes to cells 8 to 12. The middleeditrunning flag
    ''' turns those nested calls into no-ops.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1sale.CellValueChanged
        middleedit()
    End Sub
End Class
