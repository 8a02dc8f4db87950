' Saves a wholesale estimate and keeps its grid totals current. saleetrywhosetup takes the next
' entry number and the next invoice number for the chosen series, writes that invoice number back
' to the invno counter, inserts one header row into saleentrywhoest, then inserts one detail row
' per grid row into salewholsaleestmatedetail. The header saves the footer and net amounts that
' middleedit computes, so middleedit has to run before a save. middleedit runs after each grid
' cell is validated and computes each row's amounts. Non-return rows are summed into the footers
' and RETURN rows into separate return totals. Any failure in either save stage shows the error,
' sets erroshow to 1 and leaves the method.
Imports System.Data.OleDb
Partial Public Class estimateoutwhosalepos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The steps run in order: number lookup, counter update, header insert, then details. No
    ''' transaction is used, so if a detail insert fails, the header row and the counter update are
    ''' already written.
    ''' </summary>
    Sub saleetrywhosetup()

        Try


            ' An empty table makes MAX return NULL, which becomes entry number 1. Otherwise the
            ' highest number plus one is used, so 41 becomes 42.
            cmd = New OleDbCommand("select max(entryno)+1 from saleentrywhoest", cnt)
            reader = cmd.ExecuteReader

            ' The aggregate returns a single row, so this loop body runs once.
            While reader.Read
                If IsDBNull(reader(0)) Then
                    txtentryno.Text = 1
                Else
                    txtentryno.Text = reader(0)
                End If
            End While

            reader.Close()

            ' Invoice numbers are counted per series, keyed by the text of txtseries. A series
            ' with no counter row also gives NULL, which becomes 1.
            cmd = New OleDbCommand("select max(invno+1) from invno where invname=?", cnt)
            cmd.Parameters.AddWithValue("@invname", txtseries.Text)
            reader = cmd.ExecuteReader

            While reader.Read
                If IsDBNull(reader(0)) Then
                    txtinvno.Text = 1
                Else
                    txtinvno.Text = reader(0)
                End If
            End While

            reader.Close()

            ' Storing the number here makes the next save get the following one. For a series with
            ' no row, the UPDATE changes nothing and does not create a counter row.
            cmd = New OleDbCommand("update invno set invno=? where invname=?", cnt)
            cmd.Parameters.AddWithValue("@invno", CDec(txtinvno.Text))
            cmd.Parameters.AddWithValue("@invname", txtseries.Text)
            cmd.ExecuteNonQuery()
            ' OleDb binds the ? markers by position, not by name, so the AddWithValue calls below
            ' must follow the marker order in this text. The inline values are literal zeros, the
            ' sum of cash and online, and the 'SALE-WEO' tag. For example, cash 300 with online
            ' 200 writes 500.
            cmd = New OleDbCommand("insert into saleentrywhoest values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?," & Val(0) & "," & Val(0) & "," & Val(0) & ",?,?," & Val(txtcash.Text) + Val(txtonline.Text) & ",?,'" & Val(0) & "','" & Val(0) & "','" & Val(0) & "',?,'" & Val(0) & "','" & Val(0) & "','" & "SALE-WEO" & "','" & Val(0) & "','" & Val(0) & "','" & Val(0) & "','" & Val(0) & "','" & Val(0) & "','" & Val(0) & "','" & Val(0) & "',?,?,?,?)", cnt)
            cmd.Parameters.AddWithValue("@entryno", CDec(txtentryno.Text))
            cmd.Parameters.AddWithValue("@invno", CDec(txtinvno.Text))
            cmd.Parameters.AddWithValue("@series", txtseries.Text)
            cmd.Parameters.AddWithValue("@date", DateTimePicker3entry.Text)
            cmd.Parameters.AddWithValue("@time", txttime.Text)
            cmd.Parameters.AddWithValue("@name", txtname.Text)
            cmd.Parameters.AddWithValue("@address1", txtaddress1.Text)
            cmd.Parameters.AddWithValue("@address2", txtaddress2.Text)
            cmd.Parameters.AddWithValue("@mobileno", txtmobileno.Text)
            cmd.Parameters.AddWithValue("@salesman", cmbsalesman.Text)
            cmd.Parameters.AddWithValue("@notes", txtnotesbill.Text)
            cmd.Parameters.AddWithValue("@amount", CDec(txtamountfooter.Text))
            cmd.Parameters.AddWithValue("@dis", CDec(txtdisfooter.Text))
            cmd.Parameters.AddWithValue("@taxamt", CDec(txttaxamtfooter.Text))
            cmd.Parameters.AddWithValue("@addless", CDec(txtaddless.Text))
            cmd.Parameters.AddWithValue("@rounded", CDec(txtrounded.Text))
            cmd.Parameters.AddWithValue("@netamt", CDec(txtnetamt.Text))
            cmd.Parameters.AddWithValue("@billtype", cmbbilltype.Text)
            ' The user name is read from a label on the accountwork form.
            cmd.Parameters.AddWithValue("@username", accountwork.lblusername.Text)
            cmd.Parameters.AddWithValue("@online", CDec(txtonline.Text))
            cmd.Parameters.AddWithValue("@onlinetype", cmbonlinetype.Text)
            cmd.Parameters.AddWithValue("@cash", CDec(txtcash.Text))
            cmd.Parameters.AddWithValue("@shipto", RichTextBox2shipto.Text)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            ' The caller can check erroshow to see that the save stopped.
            MsgBox(ex.Message)
            MsgBox("<-- Please Check sale Entery -->")
            erroshow = 1
            Exit Sub
        End Try

        Try
            For a As Integer = 0 To DataGridView1sale.Rows.Count - 1
                ' Cell 19 may hold a numeric 0 or the string "0", so both are checked. Either way
                ' it takes the value of cell 3: a cell 19 of 0 with a cell 3 of 5 saves 5.
                If DataGridView1sale.Rows(a).Cells(19).Value = 0 Then
                    DataGridView1sale.Rows(a).Cells(19).Value = DataGridView1sale.Rows(a).Cells(3).Value
                End If
                If DataGridView1sale.Rows(a).Cells(19).Value = "0" Then
                    DataGridView1sale.Rows(a).Cells(19).Value = DataGridView1sale.Rows(a).Cells(3).Value
                End If
                ' The inline value is cell 12 divided by cell 4, or 0 when cell 4 is zero. For example, 118 / 2 gives 59.
                cmd = New OleDbCommand("insert into salewholsaleestmatedetail values(" & a + 1 & ",?,?,?,?,?," & Val(0) & ",?,?,?,?,?,?,?,?," & IIf(Val(DataGridView1sale.Rows(a).Cells(4).Value) = 0, Val(0), Val(DataGridView1sale.Rows(a).Cells(12).Value) / Val(DataGridView1sale.Rows(a).Cells(4).Value)) & ",?," & Val(0) & "," & Val(0) & "," & Val(0) & "," & Val(0) & ",?,?,?,?," & Val(1) & ",?,?," & Val(0) & ",'" & Val(0) & "',?,?,?," & Val(0) & ",?)", cnt)
                ' Adding "" turns an empty text cell into an empty string. The numeric cells go
                ' through CDec, which throws on empty or non-numeric text and lands in the Catch
                ' below.
                cmd.Parameters.AddWithValue("@p0", DataGridView1sale.Rows(a).Cells(0).Value & "")
                cmd.Parameters.AddWithValue("@p1", DataGridView1sale.Rows(a).Cells(1).Value & "")
                cmd.Parameters.AddWithValue("@p2", CDec(DataGridView1sale.Rows(a).Cells(2).Value))
                cmd.Parameters.AddWithValue("@p3", CDec(DataGridView1sale.Rows(a).Cells(3).Value))
                cmd.Parameters.AddWithValue("@p4", CDec(DataGridView1sale.Rows(a).Cells(4).Value))
                cmd.Parameters.AddWithValue("@p5", CDec(DataGridView1sale.Rows(a).Cells(5).Value))
                cmd.Parameters.AddWithValue("@p6", CDec(DataGridView1sale.Rows(a).Cells(6).Value))
                ' The parameters are out of numeric order (p18 before p9, p7 after p10) because
                ' they follow the ? order of the statement. Cells 4 and 14 are each bound twice.
                cmd.Parameters.AddWithValue("@p18", CDec(DataGridView1sale.Rows(a).Cells(18).Value))
                cmd.Parameters.AddWithValue("@p9", CDec(DataGridView1sale.Rows(a).Cells(9).Value))
                cmd.Parameters.AddWithValue("@p10", CDec(DataGridView1sale.Rows(a).Cells(10).Value))
                cmd.Parameters.AddWithValue("@p7", CDec(DataGridView1sale.Rows(a).Cells(7).Value))
                cmd.Parameters.AddWithValue("@p11", CDec(DataGridView1sale.Rows(a).Cells(11).Value))
                ' The entry date is bound twice, once as @date and again as @date2 further down.
                cmd.Parameters.AddWithValue("@date", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("@p12", CDec(DataGridView1sale.Rows(a).Cells(12).Value))
                cmd.Parameters.AddWithValue("@entryno", CDec(txtentryno.Text))
                cmd.Parameters.AddWithValue("@date2", DateTimePicker3entry.Text)
                cmd.Parameters.AddWithValue("@name", txtname.Text)
                cmd.Parameters.AddWithValue("@p17", DataGridView1sale.Rows(a).Cells(17).Value & "")
                cmd.Parameters.AddWithValue("@p4b", CDec(DataGridView1sale.Rows(a).Cells(4).Value))
                cmd.Parameters.AddWithValue("@p14", CDec(DataGridView1sale.Rows(a).Cells(14).Value))
                cmd.Parameters.AddWithValue("@p19", CDec(DataGridView1sale.Rows(a).Cells(19).Value))
                cmd.Parameters.AddWithValue("@p13", DataGridView1sale.Rows(a).Cells(13).Value & "")
                cmd.Parameters.AddWithValue("@p14b", CDec(DataGridView1sale.Rows(a).Cells(14).Value))
                cmd.Parameters.AddWithValue("@p20", DataGridView1sale.Rows(a).Cells(20).Value & "")
                cmd.ExecuteNonQuery()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
            MsgBox("<-- Please Check sale details Entery -->")
            erroshow = 1
            Exit Sub
        End Try

        ' This count is shown only after every detail row has been inserted.
        lblnoofitem.Text = DataGridView1sale.Rows.Count
    End Sub

    ''' <summary>
    ''' The checkbox shows GroupBox5 when checked and hides it when cleared.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            GroupBox5.Show()
        Else
            GroupBox5.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Every validated cell edit recomputes all rows and footers.
    ''' </summary>
    Private Sub DataGridView1_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1sale.CellValidated
        middleedit()
    End Sub
    ' Set while middleedit or middlecalsettle runs, so the CellValueChanged raised by their own
    ' cell writes does not start middleedit again over the footers being summed.
    Private middleeditrunning As Boolean
    ''' <summary>
    ''' Runs only while CheckBox4 is checked. Round-off is unchecked first, so any rounding applied
    ''' before is dropped and has to be chosen again. All footer and return totals restart from zero
    ''' and are rebuilt from every row.
    ''' </summary>
    Sub middleedit()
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
            For a As Integer = 0 To DataGridView1sale.Rows.Count - 1
                If DataGridView1sale.Rows(a).Cells(17).Value <> "RETURN" Then
                    ' Per row: cell 18 = cell 3 × cell 4, discount cell 9 = percent of cell 18
                    ' plus a flat cell 6, cell 10 = cell 18 − cell 9, tax cell 11 = cell 7 percent
                    ' of cell 10, and cell 12 = cell 10 + cell 11. For example, 2 × 50 = 100; 10%
                    ' + 5 gives 15; 85 taxable; 18% gives 15.3; total 100.3.
                    DataGridView1sale.Rows(a).Cells(18).Value = Val(DataGridView1sale.Rows(a).Cells(3).Value) * Val(DataGridView1sale.Rows(a).Cells(4).Value)
                    DataGridView1sale.Rows(a).Cells(9).Value = Val(DataGridView1sale.Rows(a).Cells(18).Value) * Val(DataGridView1sale.Rows(a).Cells(5).Value) / 100 + Val(DataGridView1sale.Rows(a).Cells(6).Value)
                    DataGridView1sale.Rows(a).Cells(10).Value = Val(DataGridView1sale.Rows(a).Cells(18).Value) - Val(DataGridView1sale.Rows(a).Cells(9).Value)
                    DataGridView1sale.Rows(a).Cells(11).Value = Val(DataGridView1sale.Rows(a).Cells(10).Value) * Val(DataGridView1sale.Rows(a).Cells(7).Value) / 100
                    DataGridView1sale.Rows(a).Cells(12).Value = Val(DataGridView1sale.Rows(a).Cells(10).Value) + Val(DataGridView1sale.Rows(a).Cells(11).Value)
                    ' The footers accumulate through their own Text, so each step converts back
                    ' and forth with Val.
                    txtamountfooter.Text = Val(txtamountfooter.Text) + Val(DataGridView1sale.Rows(a).Cells(18).Value)
                    txtdisfooter.Text = Val(txtdisfooter.Text) + Val(DataGridView1sale.Rows(a).Cells(9).Value)
                    txttaxamtfooter.Text = Val(txttaxamtfooter.Text) + Val(DataGridView1sale.Rows(a).Cells(11).Value)
                    ' lblcalculation selects what cell 8 holds: "A" gives the gross amount, "T"
                    ' the amount after discount, "N" the amount after tax. Any other value leaves
                    ' cell 8 unchanged.
                    If lblcalculation.Text = "A" Then
                        DataGridView1sale.Rows(a).Cells(8).Value = Val(DataGridView1sale.Rows(a).Cells(18).Value)
                    End If
                    If lblcalculation.Text = "T" Then
                        DataGridView1sale.Rows(a).Cells(8).Value = Val(DataGridView1sale.Rows(a).Cells(10).Value)
                    End If
                    If lblcalculation.Text = "N" Then
                        DataGridView1sale.Rows(a).Cells(8).Value = Val(DataGridView1sale.Rows(a).Cells(12).Value)
                    End If
                End If
                If DataGridView1sale.Rows(a).Cells(17).Value = "RETURN" Then
                    ' RETURN rows use the same formulas, but their amounts go into the return
                    ' totals instead of the footers.
                    DataGridView1sale.Rows(a).Cells(18).Value = Val(DataGridView1sale.Rows(a).Cells(3).Value) * Val(DataGridView1sale.Rows(a).Cells(4).Value)
                    DataGridView1sale.Rows(a).Cells(9).Value = Val(DataGridView1sale.Rows(a).Cells(18).Value) * Val(DataGridView1sale.Rows(a).Cells(5).Value) / 100 + Val(DataGridView1sale.Rows(a).Cells(6).Value)
                    DataGridView1sale.Rows(a).Cells(10).Value = Val(DataGridView1sale.Rows(a).Cells(18).Value) - Val(DataGridView1sale.Rows(a).Cells(9).Value)
                    DataGridView1sale.Rows(a).Cells(11).Value = Val(DataGridView1sale.Rows(a).Cells(10).Value) * Val(DataGridView1sale.Rows(a).Cells(7).Value) / 100
                    DataGridView1sale.Rows(a).Cells(12).Value = Val(DataGridView1sale.Rows(a).Cells(10).Value) + Val(DataGridView1sale.Rows(a).Cells(11).Value)
                    totalamtreturn = Val(totalamtreturn) + Val(DataGridView1sale.Rows(a).Cells(18).Value)
                    totaldisreturn = Val(totaldisreturn) + Val(DataGridView1sale.Rows(a).Cells(9).Value)
                    totaltaxreturn = Val(totaltaxreturn) + Val(DataGridView1sale.Rows(a).Cells(11).Value)
                    If lblcalculation.Text = "A" Then
                        DataGridView1sale.Rows(a).Cells(8).Value = Val(DataGridView1sale.Rows(a).Cells(18).Value)
                    End If
                    If lblcalculation.Text = "T" Then
                        DataGridView1sale.Rows(a).Cells(8).Value = Val(DataGridView1sale.Rows(a).Cells(10).Value)
                    End If
                    If lblcalculation.Text = "N" Then
                        DataGridView1sale.Rows(a).Cells(8).Value = Val(DataGridView1sale.Rows(a).Cells(12).Value)
                    End If
                End If
            Next
            ' Both nets are rounded to 3 decimals. Only the bill net includes the add/less amount.
            netamtreturn = Math.Round(Val(totalamtreturn) + Val(totaltaxreturn) - Val(totaldisreturn), 3)
            netamtfinal = Math.Round(Val(txtamountfooter.Text) + Val(txttaxamtfooter.Text) + Val(txtaddless.Text) - Val(txtdisfooter.Text), 3)
            lblreturn.Text = netamtreturn
            lblbillamt.Text = netamtfinal
            ' The net payable is the bill less the returns: 1000 − 100.3 gives 899.7.
            txtnetamt.Text = netamtfinal - netamtreturn
            ' Clearing the flag lets the next validated edit recalculate again.
            middleeditrunning = False
        End If
    End Sub
End Class
