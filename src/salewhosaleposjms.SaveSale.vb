' Saves a wholesale POS sale to the database and keeps the bill totals in step with the item grid
' while it is edited. The save routine takes the next entry number and the next invoice number for
' the chosen series, and stores that invoice number back as the series counter. It then writes one
' header row and one detail row per grid line, all through the shared connection cnt and command
' cmd. Any failure shows the error, sets erroshow to 1 and stops the save. Grid events send every
' edit through middleedit, which recomputes each row's amounts and the sale, return and net
' footers.
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class salewhosaleposjms
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The header is written before the details so each detail row can carry the same entry number
    ''' from txtentryno. A failure in the header block exits before any detail is written.
    ''' </summary>
    Sub saleetrywhosetup()
        Try

            ' The next entry number is one past the largest stored, e.g. a stored maximum of 41
            ' gives 42. On an empty table MAX returns NULL, so the first entry becomes 1.
            cmd = New OleDbCommand("select max(entryno)+1 from saleentrywho", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    txtentryno.Text = 1
                Else
                    txtentryno.Text = reader(0)
                End If
            End While
            reader.Close()

            ' One is added to each stored number before the maximum is taken for the series in
            ' txtseries. A series with no row yields NULL and starts at 1.
            cmd = New OleDbCommand("select max(invno+1) from invno" & " where invname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtseries.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader(0)) Then
                    txtinvno.Text = 1
                Else
                    txtinvno.Text = reader(0)
                End If
            End While
            reader.Close()
            ' The series counter is written with the number just taken, before the header insert
            ' runs. If the series has no row in invno, this update changes nothing.
            cmd = New OleDbCommand("update invno set invno=? where invname=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(txtinvno.Text))
            cmd.Parameters.AddWithValue("?", txtseries.Text)
            cmd.ExecuteNonQuery()

            ' OleDb placeholders are positional, so the AddWithValue calls below must stay in
            ' exactly the order of the question marks. Fixed values, such as the 'SALE-POS' tag
            ' and the zero fields, are written into the SQL text instead.
            cmd = New OleDbCommand("insert into saleentrywho values(?,?,?,?,?,?,?,?,?,?,'" & 0 & "',?,?,?,?," & 0 & "," & 0 & "," & 0 & ",?,?,?,?,'" & 0 & "','" & 0 & "','" & 0 & "',?,'" & 0 & "','" & 0 & "','SALE-POS','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "',?,?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
            cmd.Parameters.AddWithValue("?", Val(txtinvno.Text))
            cmd.Parameters.AddWithValue("?", txtseries.Text)
            cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
            cmd.Parameters.AddWithValue("?", txttime.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtaddress1.Text)
            cmd.Parameters.AddWithValue("?", txtaddress2.Text)
            cmd.Parameters.AddWithValue("?", txtmobileno.Text)
            cmd.Parameters.AddWithValue("?", cmbsalesman.Text)
            cmd.Parameters.AddWithValue("?", Val(txtamountfooter.Text))
            cmd.Parameters.AddWithValue("?", Val(txtdisfooter.Text))
            cmd.Parameters.AddWithValue("?", Val(txttaxamtfooter.Text))
            cmd.Parameters.AddWithValue("?", Val(txtaddless.Text))
            cmd.Parameters.AddWithValue("?", Val(txtrounded.Text))
            cmd.Parameters.AddWithValue("?", Val(txtnetamt.Text))
            ' The amount paid is stored as cash plus online, e.g. 300 cash and 200 online gives
            ' 500. The two parts are also stored separately further down.
            cmd.Parameters.AddWithValue("?", Val(txtcash.Text) + Val(txtonline.Text))
            cmd.Parameters.AddWithValue("?", cmbbilltype.Text)
            cmd.Parameters.AddWithValue("?", accountwork.lblusername.Text)
            cmd.Parameters.AddWithValue("?", Val(txtonline.Text))
            cmd.Parameters.AddWithValue("?", cmbonlinetype.Text)
            cmd.Parameters.AddWithValue("?", Val(txtcash.Text))
            cmd.Parameters.AddWithValue("?", RichTextBox2shipto.Text)
            cmd.Parameters.AddWithValue("?", txtgstno.Text)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox("<-- Please Check sale Entery -->")
            erroshow = 1
            Exit Sub
        End Try
        Try

            ' Each grid row becomes one detail record. Its line number is ii + 1, written into the
            ' SQL text, so rows are numbered from 1 in grid order.
            For ii As Integer = 0 To DataGridView1sale.Rows.Count - 1
                ' A "0" in cell 20 is replaced by the sale rate (cell 3) before saving.
                If DataGridView1sale.Rows(ii).Cells(20).Value = "0" Then
                    DataGridView1sale.Rows(ii).Cells(20).Value = DataGridView1sale.Rows(ii).Cells(3).Value
                End If
                ' The per-unit net value is worked out here and written as literal text: the net
                ' amount in cell 12 over the quantity in cell 4, or 0 when the quantity is 0, so
                ' there is no division by zero. E.g. a net of 236 over a quantity of 4 gives 59.
                cmd = New OleDbCommand("insert into salewhosaledetail values(" & ii + 1 & ",?,?,?,?,?," & 0 & ",?,?,?,?,?,?,?,?," & IIf(Val(DataGridView1sale.Rows(ii).Cells(4).Value) = 0, Val(0), Val(DataGridView1sale.Rows(ii).Cells(12).Value) / Val(DataGridView1sale.Rows(ii).Cells(4).Value)) & ",?," & 0 & "," & 0 & "," & 0 & "," & 0 & ",?,?,?,?," & 1 & ",?,?," & 0 & ",'" & 0 & "',?,?,?," & 0 & ",?)", cnt)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(ii).Cells(0).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(ii).Cells(1).Value)
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(2).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(3).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(4).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(5).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(6).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(8).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(9).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(10).Value))
                ' Parameters bind by position, so cell 7 goes into the slot after cell 10. Moving
                ' this line would shift every later value into a different column.
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(7).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(11).Value))
                cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(12).Value))
                ' The header's entry number ties each detail row to the header written above.
                cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(ii).Cells(17).Value)
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(4).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(14).Value))
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(20).Value))
                cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(ii).Cells(13).Value)
                ' Cell 14 is bound a second time here, filling a separate placeholder from the
                ' earlier one.
                cmd.Parameters.AddWithValue("?", Val(DataGridView1sale.Rows(ii).Cells(14).Value))
                cmd.Parameters.AddWithValue("?", "" & DataGridView1sale.Rows(ii).Cells(19).Value)
                cmd.ExecuteNonQuery()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox("<-- Please Check sale details Entery -->")
            erroshow = 1
            Exit Sub
        End Try

        ' This is reached only when the header and every detail insert succeeded. The count
        ' includes return rows.
        lblnoofitem.Text = DataGridView1sale.Rows.Count
    End Sub

    ''' <summary>
    ''' GroupBox5 is visible only while CheckBox2 is ticked.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            GroupBox5.Show()
        Else
            GroupBox5.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Recalculates after a cell's value has passed validation and been committed.
    ''' </summary>
    Private Sub DataGridView1_CellValidated(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1sale.CellValidated
        middleedit()
    End Sub
    ' Set while middleedit or middlecalsettle runs, so the CellValueChanged raised by their own
    ' cell writes does not start middleedit again over the footers being summed.
    Private middleeditrunning As Boolean
    ''' <summary>
    ''' Recomputes each row's gross, discount, taxable value, tax and net. It then rebuilds the bill
    ''' and return totals from scratch and sets txtnetamt to the bill amount minus returns. All of
    ''' this happens only when CheckBox4 is ticked.
    ''' </summary>
    Sub middleedit()
        ' This runs on every call, including calls that return without recalculating.
        ckhroundedoff.Checked = False
        If CheckBox4.Checked = True And Not middleeditrunning Then
            middleeditrunning = True

            ' The totals are reset and summed again over all rows, so each pass is a full rebuild
            ' rather than an adjustment for the edited cell.
            txtamountfooter.Text = 0
            txtdisfooter.Text = 0
            txttaxamtfooter.Text = 0
            lblbillamt.Text = 0
            lblreturn.Text = 0
            totalamtreturn = 0
            totaldisreturn = 0
            totaltaxreturn = 0
            netamtreturn = 0


            ' Setting cell values in this loop raises CellValueChanged, which calls this method
            ' again; middleeditrunning makes that call return at once.
            For ii As Integer = 0 To DataGridView1sale.Rows.Count - 1

                If DataGridView1sale.Rows(ii).Cells(17).Value <> "RETURN" Then

                    ' Row arithmetic: gross = rate × qty; discount = gross × dis% / 100 plus the
                    ' flat discount amount; taxable = gross − discount; tax = taxable × tax% /
                    ' 100; net = taxable + tax. E.g. rate 50, qty 2, 10% plus 5 off and 18% tax
                    ' give 100, 15, 85, 15.3 and 100.3.
                    DataGridView1sale.Rows(ii).Cells(18).Value = Val(DataGridView1sale.Rows(ii).Cells(3).Value) * Val(DataGridView1sale.Rows(ii).Cells(4).Value)
                    DataGridView1sale.Rows(ii).Cells(9).Value = ((Val(DataGridView1sale.Rows(ii).Cells(18).Value) * Val(DataGridView1sale.Rows(ii).Cells(5).Value)) / 100) + Val(DataGridView1sale.Rows(ii).Cells(6).Value)
                    DataGridView1sale.Rows(ii).Cells(10).Value = Val(DataGridView1sale.Rows(ii).Cells(18).Value) - Val(DataGridView1sale.Rows(ii).Cells(9).Value)
                    DataGridView1sale.Rows(ii).Cells(11).Value = Val(DataGridView1sale.Rows(ii).Cells(10).Value) * Val(DataGridView1sale.Rows(ii).Cells(7).Value) / 100
                    DataGridView1sale.Rows(ii).Cells(12).Value = Val(DataGridView1sale.Rows(ii).Cells(10).Value) + Val(DataGridView1sale.Rows(ii).Cells(11).Value)


                    txtamountfooter.Text = Val(txtamountfooter.Text) + Val(DataGridView1sale.Rows(ii).Cells(18).Value)
                    txtdisfooter.Text = Val(txtdisfooter.Text) + Val(DataGridView1sale.Rows(ii).Cells(9).Value)
                    txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(DataGridView1sale.Rows(ii).Cells(11).Value)

                End If


                ' Return rows use the same row arithmetic but feed only the return totals, never
                ' the bill footers. Their amount is the gross in cell 18.
                If DataGridView1sale.Rows(ii).Cells(17).Value = "RETURN" Then

                    DataGridView1sale.Rows(ii).Cells(18).Value = Val(DataGridView1sale.Rows(ii).Cells(3).Value) * Val(DataGridView1sale.Rows(ii).Cells(4).Value)
                    DataGridView1sale.Rows(ii).Cells(9).Value = ((Val(DataGridView1sale.Rows(ii).Cells(18).Value) * Val(DataGridView1sale.Rows(ii).Cells(5).Value)) / 100) + Val(DataGridView1sale.Rows(ii).Cells(6).Value)
                    DataGridView1sale.Rows(ii).Cells(10).Value = Val(DataGridView1sale.Rows(ii).Cells(18).Value) - Val(DataGridView1sale.Rows(ii).Cells(9).Value)
                    DataGridView1sale.Rows(ii).Cells(11).Value = Val(DataGridView1sale.Rows(ii).Cells(10).Value) * Val(DataGridView1sale.Rows(ii).Cells(7).Value) / 100
                    DataGridView1sale.Rows(ii).Cells(12).Value = Val(DataGridView1sale.Rows(ii).Cells(10).Value) + Val(DataGridView1sale.Rows(ii).Cells(11).Value)


                    ' These running totals are module-level variables. They were reset above, so
                    ' they hold only this pass's return rows.
                    totalamtreturn = Val(totalamtreturn) + Val(DataGridView1sale.Rows(ii).Cells(18).Value)
                    totaldisreturn = Val(totaldisreturn) + Val(DataGridView1sale.Rows(ii).Cells(9).Value)
                    totaltaxreturn = Val(totaltaxreturn) + Val(DataGridView1sale.Rows(ii).Cells(11).Value)

                End If
                ' Cell 8 copies the amount chosen by lblcalculation: gross for "A", taxable for
                ' "T", net for "N". Any other value leaves cell 8 as it was. This applies to
                ' return rows as well as sale rows.
                If lblcalculation.Text = "A" Then
                    DataGridView1sale.Rows(ii).Cells(8).Value = Val(DataGridView1sale.Rows(ii).Cells(18).Value)
                End If
                If lblcalculation.Text = "T" Then
                    DataGridView1sale.Rows(ii).Cells(8).Value = Val(DataGridView1sale.Rows(ii).Cells(10).Value)
                End If
                If lblcalculation.Text = "N" Then
                    DataGridView1sale.Rows(ii).Cells(8).Value = Val(DataGridView1sale.Rows(ii).Cells(12).Value)
                End If
            Next
            ' The net return is gross + tax − discount, rounded to 3 decimals. This equals the sum
            ' of the return rows' net amounts.
            netamtreturn = Math.Round(Val(totalamtreturn) + Val(totaltaxreturn) - Val(totaldisreturn), 3)

            ' The bill amount adds txtaddless as entered, so a negative value there lowers the
            ' bill. E.g. 100 + 15.3 − 15 + (−0.3) = 100.
            netamtfinal = Math.Round(Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) - Val(txtdisfooter.Text) + Val(txtaddless.Text), 3)
            lblreturn.Text = netamtreturn
            lblbillamt.Text = netamtfinal
            ' Net payable is the bill less returns, e.g. 100.3 − 20 = 80.3. It goes negative when
            ' returns exceed the sale.
            txtnetamt.Text = netamtfinal - netamtreturn
            ' The flag is cleared only here, at the end of a full pass.
            middleeditrunning = False
        End If
    End Sub
    ''' <summary>
    ''' A changed cell in columns 2 to 7 (MRP, sale rate, qty, dis%, dis amount, tax%) cannot be
    ''' left unless its text is numeric; cancelling keeps the user in the cell. Cells that were not
    ''' edited pass without a check.
    ''' </summary>
    Private Sub DataGridView1_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles DataGridView1sale.CellValidating


        If e.ColumnIndex = 2 Then
            If DataGridView1sale.IsCurrentCellDirty Then
                If Not IsNumeric(e.FormattedValue) Then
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

        ' This runs whether or not the edit was rejected. The pending text is still only in
        ' e.FormattedValue, so this pass sums the cell values as they were before the edit.
        ' CellValidated and CellValueChanged repeat the pass once the value is committed.
        middleedit()
    End Sub
    ''' <summary>
    ''' This fires for the method's own cell writes as well as user edits. The middleeditrunning
    ''' guard keeps those calls from nesting.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1sale.CellValueChanged
        middleedit()
    End Sub


End Class
