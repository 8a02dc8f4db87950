' Saves a point-of-sale credit note and keeps the grid and footer totals up to date while it is
' edited. saleetrywhosetup takes the next entry number and the next invoice number for the series,
' writes that invoice number back to the invno table, inserts one creditnoteentry header row and
' then one creditnotedetail row per grid row. A failure shows a message, sets erroshow to 1 and
' leaves the method. middleedit recomputes each row's gross, discount, taxable, tax and net cells
' and sums them into the sale footers and the return totals. The grid's validating, validated and
' value-changed handlers all call middleedit.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports QRCoder
Imports KeepAutomation.Barcode.Crystal
Partial Public Class salewhosaleposcreditnote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the header and detail inserts in order, because each detail row carries the entry
    ''' number produced by the first query.
    ''' </summary>
    Sub saleetrywhosetup()
        Try
            ' Returns NULL on an empty table, which the loop turns into 1. If the highest existing
            ' entryno is 41, this gives 42.
            cmd = New OleDbCommand("select max(entryno)+1 from creditnoteentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read

                If IsDBNull(reader(0)) Then
                    txtentryno.Text = 1
                Else
                    txtentryno.Text = reader(0)
                End If
            End While
            reader.Close()

            ' The invoice counter is kept per series name. If the series has no row yet, the
            ' result is NULL and the number starts at 1.
            cmd = New OleDbCommand("select max(invno+1) from invno where invname=?", cnt)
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

            ' Stores the number just issued as the series counter, so the next call returns one
            ' more. If no row matches the series, the update changes nothing.
            cmd = New OleDbCommand("update invno set invno=? where invname=?", cnt)
            cmd.Parameters.AddWithValue("?", ToNumber(txtinvno.Text))
            cmd.Parameters.AddWithValue("?", txtseries.Text)
            cmd.ExecuteNonQuery()

            ' OleDb ? placeholders are positional, so the AddWithValue calls below must follow the
            ' placeholder order exactly. Because no column list is given, the values must also
            ' follow the table's column order. Fixed zeros and 'SALE-POS' are written straight
            ' into the text. The value after the three numeric zeros is Val(cash) + Val(online),
            ' computed while the string is built.
            cmd = New OleDbCommand("insert into creditnoteentry values(?,?,?,?,?,?,?,?,?,?,'" & 0 & "',?,?,?,?," & 0 & "," & 0 & "," & 0 & ",?,?," & Val(txtcash.Text) + Val(txtonline.Text) & ",?,'" & 0 & "','" & 0 & "','" & 0 & "',?,'" & 0 & "','" & 0 & "','SALE-POS','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "',?,?,?,?,?)", cnt)
            ' ToNumber throws on blank or non-numeric text, so an empty number box ends up in the
            ' catch below rather than being saved as 0.
            cmd.Parameters.AddWithValue("?", ToNumber(txtentryno.Text))
            cmd.Parameters.AddWithValue("?", ToNumber(txtinvno.Text))
            cmd.Parameters.AddWithValue("?", txtseries.Text)
            cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
            cmd.Parameters.AddWithValue("?", txttime.Text)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            cmd.Parameters.AddWithValue("?", txtaddress1.Text)
            cmd.Parameters.AddWithValue("?", txtaddress2.Text)
            cmd.Parameters.AddWithValue("?", txtmobileno.Text)
            cmd.Parameters.AddWithValue("?", cmbsalesman.Text)
            cmd.Parameters.AddWithValue("?", ToNumber(txtamountfooter.Text))
            cmd.Parameters.AddWithValue("?", ToNumber(txtdisfooter.Text))
            cmd.Parameters.AddWithValue("?", ToNumber(txttaxamtfooter.Text))
            cmd.Parameters.AddWithValue("?", ToNumber(txtaddless.Text))
            cmd.Parameters.AddWithValue("?", ToNumber(txtrounded.Text))
            cmd.Parameters.AddWithValue("?", ToNumber(txtnetamt.Text))
            cmd.Parameters.AddWithValue("?", cmbbilltype.Text)
            cmd.Parameters.AddWithValue("?", accountwork.lblusername.Text)
            cmd.Parameters.AddWithValue("?", ToNumber(txtonline.Text))
            cmd.Parameters.AddWithValue("?", cmbonlinetype.Text)
            cmd.Parameters.AddWithValue("?", ToNumber(txtcash.Text))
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
            ' Each grid row becomes one detail row, with serial number a + 1 placed directly in
            ' the SQL.
            For a = 0 To DataGridView1sale.Rows.Count - 1
                ' A "0" in cell 20 is replaced by the sale rate from cell 3 before saving, so that
                ' column never stores the "0" placeholder.
                If DataGridView1sale.Rows(a).Cells(20).Value = "0" Then
                    DataGridView1sale.Rows(a).Cells(20).Value = DataGridView1sale.Rows(a).Cells(3).Value
                End If
                ' The embedded value is net per unit, cell 12 divided by the quantity in cell 4,
                ' or 0 when the quantity is 0. For a net of 236 and a quantity of 2 it is 118. IIf
                ' evaluates both branches, but Double division by zero does not throw.
                cmd = New OleDbCommand("insert into creditnotedetail values(" & a + 1 & ",?,?,?,?,?," & 0 & ",?,?,?,?,?,?,?,?," & IIf(Val(DataGridView1sale.Rows(a).Cells(4).Value) = 0, Val(0), Val(DataGridView1sale.Rows(a).Cells(12).Value) / Val(DataGridView1sale.Rows(a).Cells(4).Value)) & ",?," & 0 & "," & 0 & "," & 0 & "," & 0 & ",?,?,?,?," & 1 & ",?,?," & 0 & ",'" & 0 & "',?,?,?," & 0 & ",?)", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(1).Value))
                cmd.Parameters.AddWithValue("?", ToNumber(DataGridView1sale.Rows(a).Cells(2).Value))
                cmd.Parameters.AddWithValue("?", ToNumber(DataGridView1sale.Rows(a).Cells(3).Value))
                cmd.Parameters.AddWithValue("?", ToNumber(DataGridView1sale.Rows(a).Cells(4).Value))
                cmd.Parameters.AddWithValue("?", ToNumber(DataGridView1sale.Rows(a).Cells(5).Value))
                cmd.Parameters.AddWithValue("?", ToNumber(DataGridView1sale.Rows(a).Cells(6).Value))
                ' Cells are bound out of grid order (8, 9, 10, then 7, then 11) to match the
                ' placeholder positions in the SQL.
                cmd.Parameters.AddWithValue("?", ToNumber(DataGridView1sale.Rows(a).Cells(8).Value))
                cmd.Parameters.AddWithValue("?", ToNumber(DataGridView1sale.Rows(a).Cells(9).Value))
                cmd.Parameters.AddWithValue("?", ToNumber(DataGridView1sale.Rows(a).Cells(10).Value))
                cmd.Parameters.AddWithValue("?", ToNumber(DataGridView1sale.Rows(a).Cells(7).Value))
                cmd.Parameters.AddWithValue("?", ToNumber(DataGridView1sale.Rows(a).Cells(11).Value))
                cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("?", ToNumber(DataGridView1sale.Rows(a).Cells(12).Value))
                cmd.Parameters.AddWithValue("?", ToNumber(txtentryno.Text))
                cmd.Parameters.AddWithValue("?", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(17).Value))
                ' Cell 4 and cell 14 are each bound twice, at different placeholder positions.
                cmd.Parameters.AddWithValue("?", ToNumber(DataGridView1sale.Rows(a).Cells(4).Value))
                cmd.Parameters.AddWithValue("?", ToNumber(DataGridView1sale.Rows(a).Cells(14).Value))
                cmd.Parameters.AddWithValue("?", ToNumber(DataGridView1sale.Rows(a).Cells(20).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(13).Value))
                cmd.Parameters.AddWithValue("?", ToNumber(DataGridView1sale.Rows(a).Cells(14).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(19).Value))
                cmd.ExecuteNonQuery()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox("<-- Please Check sale details Entery -->")
            erroshow = 1
            Exit Sub
        End Try
        ' Counts every grid row, return rows included.
        lblnoofitem.Text = DataGridView1sale.Rows.Count


    End Sub

    ''' <summary>
    ''' Uses CDbl rather than Val, so empty or non-numeric input throws instead of becoming 0.
    ''' Convert.ToString turns Nothing into an empty string, which CDbl then rejects.
    ''' </summary>
    Private Shared Function ToNumber(value As Object) As Double
        Return CDbl(Convert.ToString(value))
    End Function

   
    ''' <summary>
    ''' Shows GroupBox5 only while CheckBox2 is ticked.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            GroupBox5.Show()
        Else
            GroupBox5.Hide()

        End If
    End Sub

   
    ''' <summary>
    ''' Recalculates once an edited cell has passed validation and been committed.
    ''' </summary>
    Private Sub DataGridView1_CellValidated(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1sale.CellValidated
        middleedit()
    End Sub
    ' Set while middleedit or middlecalsettle runs, so the CellValueChanged raised by their own
    ' cell writes does not start middleedit again over the footers being summed.
    Private middleeditrunning As Boolean
    ''' <summary>
    ''' Recalculates only while CheckBox4 is ticked. It resets the footers and return sums, then
    ''' rebuilds them from every row, so the totals never build on the previous run.
    ''' </summary>
    Sub middleedit()

        ' Rounding is unticked on every call, even when CheckBox4 is off and nothing else is
        ' recalculated.
        ckhroundedoff.Checked = False
        If CheckBox4.Checked = True And Not middleeditrunning Then
            middleeditrunning = True
            txtamountfooter.Text = 0
            txtdisfooter.Text = 0
            txttaxamtfooter.Text = 0
            lblbillamt.Text = 0
            lblreturn.Text = 0
            totalamtreturn = 0
            totaldisreturn = 0
            totaltaxreturn = 0
            netamtreturn = 0
            ' Uses Val throughout, so blank or non-numeric cells count as 0 here rather than
            ' throwing.
            For a = 0 To DataGridView1sale.Rows.Count - 1
                If DataGridView1sale.Rows(a).Cells(17).Value <> "RETURN" Then
                    ' Example: rate 100 and quantity 2 give a gross of 200. At 10% plus 5 off, the
                    ' discount is 25 and the taxable amount is 175. At 18% tax the tax is 31.5 and
                    ' the net is 206.5.
                    DataGridView1sale.Rows(a).Cells(18).Value = Val(DataGridView1sale.Rows(a).Cells(3).Value) * Val(DataGridView1sale.Rows(a).Cells(4).Value)
                    ' The discount is the percentage from cell 5 applied to the gross, plus the
                    ' flat amount from cell 6.
                    DataGridView1sale.Rows(a).Cells(9).Value = (Val(DataGridView1sale.Rows(a).Cells(18).Value) * Val(DataGridView1sale.Rows(a).Cells(5).Value) / 100) + Val(DataGridView1sale.Rows(a).Cells(6).Value)
                    DataGridView1sale.Rows(a).Cells(10).Value = (Val(DataGridView1sale.Rows(a).Cells(18).Value) - Val(DataGridView1sale.Rows(a).Cells(9).Value))
                    DataGridView1sale.Rows(a).Cells(11).Value = (Val(DataGridView1sale.Rows(a).Cells(10).Value) * Val(DataGridView1sale.Rows(a).Cells(7).Value)) / 100
                    DataGridView1sale.Rows(a).Cells(12).Value = (Val(DataGridView1sale.Rows(a).Cells(10).Value) + Val(DataGridView1sale.Rows(a).Cells(11).Value))

                    ' Each footer adds to its own current text, which was reset to 0 above.
                    txtamountfooter.Text = Val(txtamountfooter.Text) + Val(DataGridView1sale.Rows(a).Cells(18).Value)
                    txtdisfooter.Text = Val(txtdisfooter.Text) + Val(DataGridView1sale.Rows(a).Cells(9).Value)
                    txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(DataGridView1sale.Rows(a).Cells(11).Value)
                End If
                ' Return rows use the same line arithmetic. Their totals go to the return sums,
                ' the return amount being the gross (rate times quantity) in cell 18.
                If DataGridView1sale.Rows(a).Cells(17).Value = "RETURN" Then
                    DataGridView1sale.Rows(a).Cells(18).Value = Val(DataGridView1sale.Rows(a).Cells(3).Value) * Val(DataGridView1sale.Rows(a).Cells(4).Value)
                    DataGridView1sale.Rows(a).Cells(9).Value = (Val(DataGridView1sale.Rows(a).Cells(18).Value) * Val(DataGridView1sale.Rows(a).Cells(5).Value) / 100) + Val(DataGridView1sale.Rows(a).Cells(6).Value)
                    DataGridView1sale.Rows(a).Cells(10).Value = (Val(DataGridView1sale.Rows(a).Cells(18).Value) - Val(DataGridView1sale.Rows(a).Cells(9).Value))
                    DataGridView1sale.Rows(a).Cells(11).Value = (Val(DataGridView1sale.Rows(a).Cells(10).Value) * Val(DataGridView1sale.Rows(a).Cells(7).Value)) / 100
                    DataGridView1sale.Rows(a).Cells(12).Value = (Val(DataGridView1sale.Rows(a).Cells(10).Value) + Val(DataGridView1sale.Rows(a).Cells(11).Value))

                    totalamtreturn = Val(totalamtreturn) + Val(DataGridView1sale.Rows(a).Cells(18).Value)
                    totaldisreturn = Val(totaldisreturn) + Val(DataGridView1sale.Rows(a).Cells(9).Value)
                    totaltaxreturn = Val(totaltaxreturn) + Val(DataGridView1sale.Rows(a).Cells(11).Value)

                End If
                ' Cell 8 takes the gross when lblcalculation is "A", the taxable amount for "T"
                ' and the net for "N". Any other value leaves cell 8 as it was.
                If lblcalculation.Text = "A" Then
                    DataGridView1sale.Rows(a).Cells(8).Value = Val(DataGridView1sale.Rows(a).Cells(18).Value)
                End If
                If lblcalculation.Text = "T" Then
                    DataGridView1sale.Rows(a).Cells(8).Value = Val(DataGridView1sale.Rows(a).Cells(10).Value)
                End If
                If lblcalculation.Text = "N" Then
                    DataGridView1sale.Rows(a).Cells(8).Value = Val(DataGridView1sale.Rows(a).Cells(12).Value)
                End If
            Next
            ' Return net is gross plus tax minus discount, rounded to 3 places. A return row with
            ' gross 50, tax 9 and no discount gives 59.
            netamtreturn = Math.Round(Val(totalamtreturn) + Val(totaltaxreturn) - Val(totaldisreturn), 3)
            ' Bill amount is the sale gross plus tax minus discount, plus the add/less box.
            netamtfinal = Math.Round(Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) - Val(txtdisfooter.Text) + Val(txtaddless.Text), 3)

            lblreturn.Text = netamtreturn
            lblbillamt.Text = netamtfinal
            ' The net payable is the bill minus the returns. A bill of 206.5 with returns of 59
            ' gives 147.5.
            txtnetamt.Text = netamtfinal - netamtreturn
            middleeditrunning = False
        End If
    End Sub
   

    ''' <summary>
    ''' For columns 2 to 7, an edited value that is not numeric is refused. Setting Cancel keeps the
    ''' user in the cell.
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
        ' Runs whether or not the edit was refused. The cell still holds its previous value at
        ' this point, so the totals reflect that value.
        middleedit()
    End Sub

    ''' <summary>
    ''' Runs after every committed value change, including writes made from code.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1sale.CellValueChanged
        middleedit()
    End Sub
End Class
