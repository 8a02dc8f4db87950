' Handles keyboard and text events for the product entry form's opening-batch grid and several of
' its numeric boxes. Pressing Enter on a grid row copies that batch back into the edit boxes,
' removes the row and logs an update. Pressing Delete checks six purchase and sale detail tables
' for the product and batch. If no table references it and the user confirms, it reduces stock,
' deletes the stockentry row, logs the delete and removes the grid row. Every query goes through
' the shared cmd, reader and cnt variables, so cnt must be open and each reader closed before the
' next command runs.
Imports System.Runtime.InteropServices.Marshal
Partial Public Class productnameentry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Despite its name, this handler is wired to DataGridView1opening. It reads every value from
    ''' CurrentRow, so it assumes a row is selected.
    ''' </summary>
    Private Sub DataGridView3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1opening.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Grid columns are read by position: 0 batch, 1 opening qty, 2 loose, 3 MRP, 4 sale, 5
            ' trade, 6 purchase, 7 expiry. Reordering the grid columns would put values into the
            ' wrong boxes.
            txtbatch.Text = DataGridView1opening.CurrentRow.Cells(0).Value
            txtoppqty.Text = DataGridView1opening.CurrentRow.Cells(1).Value
            txtloose.Text = DataGridView1opening.CurrentRow.Cells(2).Value
            txtmrp.Text = DataGridView1opening.CurrentRow.Cells(3).Value
            txtsale.Text = DataGridView1opening.CurrentRow.Cells(4).Value
            txttrade.Text = DataGridView1opening.CurrentRow.Cells(5).Value
            txtpur.Text = DataGridView1opening.CurrentRow.Cells(6).Value
            DateTimePicker1exp.Text = DataGridView1opening.CurrentRow.Cells(7).Value
            ' Only the grid row is removed here; stockentry is not touched. The batch values now
            ' exist only in the text boxes.
            DataGridView1opening.Rows.Remove(DataGridView1opening.CurrentRow)

            ' The ten positional values mix fixed literals with five ? placeholders. OleDb binds
            ' placeholders by order rather than by the @ names, so the AddWithValue calls below
            ' must stay in this order.
            cmd = New OleDb.OleDbCommand("insert into userwork values('PRODUCT BATCH','UPDATE','0',?,'0',?,'0',?,?,? )", cnt)
            cmd.Parameters.AddWithValue("@date1", accountwork.DATETIMEPIKER1today.Value.ToShortDateString)
            cmd.Parameters.AddWithValue("@productname", txtproductnamedit.Text)
            cmd.Parameters.AddWithValue("@userid", login.txtuserid.Text)
            cmd.Parameters.AddWithValue("@time", accountwork.lbltime.Text)
            cmd.Parameters.AddWithValue("@date2", accountwork.DATETIMEPIKER1today.Value.ToShortDateString)
            cmd.ExecuteNonQuery()
        End If

        ' Deletion is refused if any of six detail tables holds a row for this product and batch.
        ' The first match found reports its entry number and stops.
        If e.KeyCode = Keys.Delete Then
            ' The WHERE clause already filters the rows, and the loop repeats the match
            ' case-insensitively. Any row that passes shows column 2, the entry number, in the
            ' message.
            cmd = New OleDb.OleDbCommand("select productname,batchno,entryno from purchaseentrydetail where productname=? and batchno=?", cnt)
            cmd.Parameters.AddWithValue("@productname", txtproductnamedit.Text)
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1opening.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read
                If String.Equals(Convert.ToString(reader(0)), txtproductnamedit.Text, StringComparison.OrdinalIgnoreCase) And String.Equals(Convert.ToString(reader(1)), Convert.ToString(DataGridView1opening.CurrentRow.Cells(0).Value), StringComparison.OrdinalIgnoreCase) Then
                    MsgBox(" <- SORRY NO ITEM DELETE PLEASE 1ST DELETE STOCK.  PUR NO->" & reader(2))
                    ' The reader is closed before Exit Sub because an OleDb connection allows only
                    ' one open reader at a time. Leaving it open would make the next command on
                    ' cnt fail.
                    reader.Close()
                    Exit Sub
                End If
            Loop
            reader.Close()

            ' This is the same check against the estimate purchase table; its message carries a
            ' different label.
            cmd = New OleDb.OleDbCommand("select productname,batchno,entryno from purchaseentrydetailest where productname=? and batchno=?", cnt)
            cmd.Parameters.AddWithValue("@productname", txtproductnamedit.Text)
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1opening.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read
                If String.Equals(Convert.ToString(reader(0)), txtproductnamedit.Text, StringComparison.OrdinalIgnoreCase) And String.Equals(Convert.ToString(reader(1)), Convert.ToString(DataGridView1opening.CurrentRow.Cells(0).Value), StringComparison.OrdinalIgnoreCase) Then
                    MsgBox(" <- SORRY NO ITEM DELETE PLEASE 1ST DELETE STOCK.  PUR EST NO->" & reader(2))
                    reader.Close()
                    Exit Sub
                End If
            Loop
            reader.Close()
            ' The remaining four checks cover the retail, retail estimate, wholesale and wholesale
            ' estimate sale tables, in that order. Each one closes the reader before the next
            ' query starts.
            cmd = New OleDb.OleDbCommand("select productname,batchno,entryno from saleentrydetail where productname=? and batchno=?", cnt)
            cmd.Parameters.AddWithValue("@productname", txtproductnamedit.Text)
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1opening.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read
                If String.Equals(Convert.ToString(reader(0)), txtproductnamedit.Text, StringComparison.OrdinalIgnoreCase) And String.Equals(Convert.ToString(reader(1)), Convert.ToString(DataGridView1opening.CurrentRow.Cells(0).Value), StringComparison.OrdinalIgnoreCase) Then
                    MsgBox(" <- SORRY NO ITEM DELETE PLEASE 1ST DELETE STOCK.  SALE RETAIL NO->" & reader(2))
                    reader.Close()
                    Exit Sub
                End If
            Loop
            reader.Close()
            cmd = New OleDb.OleDbCommand("select productname,batchno,entryno from saleentrydetailest where productname=? and batchno=?", cnt)
            cmd.Parameters.AddWithValue("@productname", txtproductnamedit.Text)
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1opening.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read
                If String.Equals(Convert.ToString(reader(0)), txtproductnamedit.Text, StringComparison.OrdinalIgnoreCase) And String.Equals(Convert.ToString(reader(1)), Convert.ToString(DataGridView1opening.CurrentRow.Cells(0).Value), StringComparison.OrdinalIgnoreCase) Then
                    MsgBox(" <- SORRY NO ITEM DELETE PLEASE 1ST DELETE STOCK.  SALE RETAIL EST NO->" & reader(2))
                    reader.Close()
                    Exit Sub
                End If
            Loop
            reader.Close()
            cmd = New OleDb.OleDbCommand("select productname,batchno,entryno from salewhosaledetail where productname=? and batchno=?", cnt)
            cmd.Parameters.AddWithValue("@productname", txtproductnamedit.Text)
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1opening.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read
                If String.Equals(Convert.ToString(reader(0)), txtproductnamedit.Text, StringComparison.OrdinalIgnoreCase) And String.Equals(Convert.ToString(reader(1)), Convert.ToString(DataGridView1opening.CurrentRow.Cells(0).Value), StringComparison.OrdinalIgnoreCase) Then
                    MsgBox(" <- SORRY NO ITEM DELETE PLEASE 1ST DELETE STOCK.  SALE WHO NO->" & reader(2))
                    reader.Close()
                    Exit Sub
                End If
            Loop
            reader.Close()
            cmd = New OleDb.OleDbCommand("select productname,batchno,entryno from salewholsaleestmatedetail where productname=? and batchno=?", cnt)
            cmd.Parameters.AddWithValue("@productname", txtproductnamedit.Text)
            cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1opening.CurrentRow.Cells(0).Value))
            reader = cmd.ExecuteReader
            Do While reader.Read
                If String.Equals(Convert.ToString(reader(0)), txtproductnamedit.Text, StringComparison.OrdinalIgnoreCase) And String.Equals(Convert.ToString(reader(1)), Convert.ToString(DataGridView1opening.CurrentRow.Cells(0).Value), StringComparison.OrdinalIgnoreCase) Then
                    MsgBox(" <- SORRY NO ITEM DELETE PLEASE 1ST DELETE STOCK.  SALE WHO EST NO->" & reader(2))
                    reader.Close()
                    Exit Sub
                End If
            Loop
            reader.Close()
            ' The confirmation appears only after all six checks pass. Answering No leaves the
            ' database and the grid unchanged.
            If MsgBox("DO YOU WANT TO BIILL DELETE : " & DataGridView1opening.CurrentRow.Cells(0).Value & " ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then

                ' Val reads the leading number in the qty cell, so "25" gives 25 and an empty cell
                ' gives 0. That amount is subtracted from totalstock for the same product and
                ' batch that is deleted next.
                cmd = New OleDb.OleDbCommand("update stockentry set totalstock=totalstock -? where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("@qty", Val(DataGridView1opening.CurrentRow.Cells(1).Value))
                cmd.Parameters.AddWithValue("@productname", txtproductnamedit.Text)
                cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1opening.CurrentRow.Cells(0).Value))
                cmd.ExecuteNonQuery()
                reader.Close()
                ' The parameters are added as batchno then productname, which matches the
                ' placeholder order in this statement, unlike the queries above.
                cmd = New OleDb.OleDbCommand("delete from stockentry where batchno=? and productname=?", cnt)
                cmd.Parameters.AddWithValue("@batchno", Convert.ToString(DataGridView1opening.CurrentRow.Cells(0).Value))
                cmd.Parameters.AddWithValue("@productname", txtproductnamedit.Text)
                cmd.ExecuteNonQuery()
                ' Logs the same ten-column userwork row as the Enter path, with DELETE as the
                ' second value.
                cmd = New OleDb.OleDbCommand("insert into userwork values('PRODUCT BATCH','DELETE','0',?,'0',?,'0',?,?,? )", cnt)
                cmd.Parameters.AddWithValue("@date1", accountwork.DATETIMEPIKER1today.Value.ToShortDateString)
                cmd.Parameters.AddWithValue("@productname", txtproductnamedit.Text)
                cmd.Parameters.AddWithValue("@userid", login.txtuserid.Text)
                cmd.Parameters.AddWithValue("@time", accountwork.lbltime.Text)
                cmd.Parameters.AddWithValue("@date2", accountwork.DATETIMEPIKER1today.Value.ToShortDateString)
                cmd.ExecuteNonQuery()
                ' The grid row is removed last because every statement above reads its batch and
                ' qty from CurrentRow.
                DataGridView1opening.Rows.Remove(DataGridView1opening.CurrentRow)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus from the loose box to MRP. Other keys do nothing here.
    ''' </summary>
    Private Sub txtloose_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtloose.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtmrp.Select()
        Else

        End If
    End Sub
    ''' <summary>
    ''' Accepts ASCII 48 to 57 (digits), 8 (backspace) and 46 (period), and swallows every other key
    ''' by setting Handled. The second test rejects a period when one is already present, so with
    ''' "12.5" in the box another "." is ignored.
    ''' </summary>
    Private Sub txtloose_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtloose.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
                e.Handled = True
            End If
        End If
        If Asc(e.KeyChar) = 46 And txtloose.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtloose_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtloose.TextChanged

    End Sub

    Private Sub Button7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button7.KeyDown

    End Sub
    ''' <summary>
    ''' This is the same digit, backspace and single-period filter, applied to the cess percent box.
    ''' </summary>
    Private Sub txtcessper_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcessper.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
                e.Handled = True
            End If
        End If
        If Asc(e.KeyChar) = 46 And txtcessper.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtcessper_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcessper.TextChanged

    End Sub
    ''' <summary>
    ''' This is the same filter again, applied to the cess amount box.
    ''' </summary>
    Private Sub txtcessamt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcessamt.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        Else
            If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
                e.Handled = True
            End If
        End If
        If Asc(e.KeyChar) = 46 And txtcessamt.Text.Contains(".") Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtcessamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcessamt.TextChanged

    End Sub

    ''' <summary>
    ''' Checking the box writes a fixed text into the expiry picker. Unchecking it does not restore
    ''' the earlier date.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            DateTimePicker1exp.Text = "11/1111"
        End If
    End Sub
    Private Sub lblshowtype_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblshowtype.Click

    End Sub
    Private Sub RichTextBox1itemdesc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbmedicine.TextChanged

    End Sub
    ''' <summary>
    ''' While chkmfgcal is checked, the sale rate is full-pack rate / per / packing. For example,
    ''' 120 / 2 / 10 writes 6 into txtsale. Val turns a blank box into 0, so a blank per or packing
    ''' gives a Double Infinity or NaN, and that text is written into txtsale.
    ''' </summary>
    Private Sub txtpacking_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpacking.TextChanged
        If chkmfgcal.Checked = True Then
            txtsale.Text = Val(txtfullpktsalerate.Text) / Val(txtper.Text) / Val(txtpacking.Text)
        End If
    End Sub

    ''' <summary>
    ''' This is the same formula, so editing per also refreshes the sale rate. All three input boxes
    ''' keep txtsale in step.
    ''' </summary>
    Private Sub txtper_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtper.TextChanged
        If chkmfgcal.Checked = True Then
            txtsale.Text = Val(txtfullpktsalerate.Text) / Val(txtper.Text) / Val(txtpacking.Text)
        End If
    End Sub

    ''' <summary>
    ''' Enter moves from the full-pack rate box to the sale rate box so the computed value can be
    ''' reviewed.
    ''' </summary>
    Private Sub txtfullpktsalerate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtfullpktsalerate.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtsale.Select()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Third trigger for the same sale-rate formula, fired when the full-pack rate changes.
    ''' </summary>
    Private Sub txtfullpktsalerate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtfullpktsalerate.TextChanged
        If chkmfgcal.Checked = True Then
            txtsale.Text = Val(txtfullpktsalerate.Text) / Val(txtper.Text) / Val(txtpacking.Text)
        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter with "Y" opens medicinemoreinfo. The name it shows comes from cmbproductname
    ''' when lblproductutentrytype reads "NEW.PRODUCT", and from txtproductnamedit otherwise.
    ''' </summary>
    Private Sub cmbitemmore_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbitemmore.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cmbitemmore.Text = "Y" Then
                If lblproductutentrytype.Text = "NEW.PRODUCT" Then
                    medicinemoreinfo.lblmedicinename.Text = cmbproductname.Text
                Else
                    medicinemoreinfo.lblmedicinename.Text = txtproductnamedit.Text
                End If
                ' AddOwnedForm makes this form the owner, so the info form stays in front of it
                ' and is minimized and closed along with it.
                AddOwnedForm(medicinemoreinfo)
                medicinemoreinfo.Show()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the Enter handler, so picking "Y" from the list opens the info form without pressing
    ''' Enter.
    ''' </summary>
    Private Sub cmbitemmore_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbitemmore.SelectedIndexChanged
        If cmbitemmore.Text = "Y" Then
            If lblproductutentrytype.Text = "NEW.PRODUCT" Then
                medicinemoreinfo.lblmedicinename.Text = cmbproductname.Text
            Else
                medicinemoreinfo.lblmedicinename.Text = txtproductnamedit.Text
            End If
            AddOwnedForm(medicinemoreinfo)
            medicinemoreinfo.Show()
        End If
    End Sub

End Class
