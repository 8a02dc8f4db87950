' Handles the sale bill form's events: deleting an invoice after copying the database file, saving
' a sale and resetting the form for the next invoice number, filling product name, number and rate
' from a product code, limiting what the discount boxes accept, and filling the reporsale table
' for printing. All database work goes through the form-level cmd and reader on the shared
' connection cnt. Each reader is closed before the next command runs on that connection. Button6
' calls stockeffect before it clears the grid, because stockeffect reads the grid rows. Button9
' empties reporsale and then writes one row per grid line, so the table holds only the current
' bill.
Imports System.Data.OleDb
Partial Public Class salebillprint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' First copies the database into the BACKUP folder. If the copy fails, only a message is shown
    ''' and the delete prompt still follows. Answering No leaves the database and grid as they were,
    ''' but the backup copy already exists.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try

            Dim db As String = Application.StartupPath & "\tortanix1.mdb"
            ' The name is built from unpadded date and time parts, so day 5, month 3, hour 9,
            ' minute 7 and second 3 give "5-3-<year>-9-7-3POS_DELETE.mdb". File.Copy without
            ' overwrite throws if that name already exists, and the Catch reports it.
            System.IO.File.Copy(db, Application.StartupPath & "\BACKUP\" & CStr(Now.Day) & "-" & CStr(Now.Month) & "-" & CStr(Now.Year) & "-" & CStr(Now.Hour) & "-" & CStr(Now.Minute) & "-" & CStr(Now.Second) & "POS_DELETE.mdb")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Both deletes use the same invoice number text, so the header row in salepos and its line
        ' rows in saleposdetails are removed together.
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            cmd = New OleDbCommand("delete from salepos where invno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtinvno.Text)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("delete from saleposdetails where invno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtinvno.Text)
            cmd.ExecuteNonQuery()
            DataGridView1saleentry.Rows.Clear()
            ' Assigning 0 to Text relies on Visual Basic's implicit conversion, which shows "0".
            txtbillamt.Text = 0
            cmbproductname.Select()

        End If
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' AddOwnedForm makes the product entry form stay in front of this form and close or
        ' minimize with it.
        Me.AddOwnedForm(productnameentry)
        productnameentry.Show()
    End Sub

    ''' <summary>
    ''' Saves the bill and reduces stock, then resets every footer box for the next sale.
    ''' CheckBox1rounded stays checked only while salebpos and stockeffect run. The grid must not be
    ''' cleared before stockeffect, because stockeffect walks its rows.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        CheckBox1rounded.Checked = True
        salebpos()
        stockeffect()
        ' The saved number joins the invoice drop-down list before the text moves on to the next
        ' number.
        txtinvno.Items.Add(txtinvno.Text)
        DataGridView1saleentry.Rows.Clear()
        cmbpartyname.Text = "COUNTER SALE"
        txtpartydetals.Text = 0
        txtbillamt.Text = 0
        txtproductdis.Text = 0
        txtnetamt.Text = 0
        txttaxamtfooter.Text = 0
        txtrecamt.Text = 0
        lblreturnamt.Text = 0
        txtfrieght.Text = 0
        txtchallanno.Text = 0
        txtroadpermitno.Text = 0
        txtbillfrieght.Text = 0
        txtreceiveamt.Text = 0


        ' Val reads only leading digits, so "105" becomes 106, and text with no leading digits
        ' gives 1.
        txtinvno.Text = Val(txtinvno.Text) + 1
        CheckBox1rounded.Checked = False
        MsgBox("< -  - - Succes Entry - - - >")
        cmbproductname.Select()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.AddOwnedForm(postradingdetails)
        postradingdetails.Show()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Opens a separate instance of this form, owned by this one, with its invoice number set one
    ''' higher. CDbl throws on text that is not numeric, whereas Val in Button6 would return 0.
    ''' </summary>
    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim objparty As New salebillprint
        Me.AddOwnedForm(objparty)
        objparty.Show()
        objparty.txtinvno.Text = CDbl(txtinvno.Text) + 1
    End Sub

    ''' <summary>
    ''' On Enter, looks up the typed code. Product column 3 fills the name and column 0 the product
    ''' number, and productstock then supplies the sale rate for that number. If several rows match,
    ''' the last one read wins. If none match, txtpno keeps its earlier value, and the rate lookup
    ''' uses it.
    ''' </summary>
    Private Sub ComboBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                cmd = New OleDbCommand("select * from product p where p.codeno=?", cnt)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    cmbproductname.Text = reader(3)
                    txtpno.Text = reader(0)
                End While
                reader.Close()
                cmd = New OleDbCommand("select ps.salerate from productstock ps where ps.procode=?", cnt)
                ' Uses txtpno as read above for the typed code.
                cmd.Parameters.AddWithValue("?", txtpno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    txtrate.Text = reader(0)
                End While
                reader.Close()
                ' Moves focus to the rate box so entry can go on from there.
                txtrate.Select()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
        End If
    End Sub

    ''' <summary>
    ''' Does the same lookup when the selection changes, in three steps: the name by code through a
    ''' DataSet, then the product number by that name, then the rate by product number. A code with
    ''' no matching row makes Rows(0) throw, and the Catch reports it.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Try
            Dim ds As New DataSet
            Dim sql As String = "select * from product where codeno=?"
            Dim da As New OleDb.OleDbDataAdapter(sql, cnt)
            da.SelectCommand.Parameters.AddWithValue("?", ComboBox2.Text)
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            da.Fill(ds, "product")
            cmbproductname.Text = ds.Tables(0).Rows(0)(3)
            ' The next ExecuteReader on cnt needs any earlier reader on that connection to be
            ' closed first.
            reader.Close()
            cmd = New OleDb.OleDbCommand("select * from product where product_name=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbproductname.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' A null product number is shown as 0.
                If IsDBNull(reader(0)) Then
                    txtpno.Text = 0
                Else
                    txtpno.Text = reader(0)
                End If

            End While
            reader.Close()

            cmd = New OleDb.OleDbCommand("select * from productstock where procode=?", cnt)
            cmd.Parameters.AddWithValue("?", txtpno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                ' If the first column is null, the rate is shown as 0. Otherwise column 4 is
                ' rounded to two places, so 12.3456 becomes 12.35.
                If IsDBNull(reader(0)) Then
                    txtrate.Text = 0
                Else
                    txtrate.Text = Math.Round(reader(4), 2)
                End If

            End While
            reader.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The code box and its label are shown or hidden together with CheckBox2.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            ComboBox2.Show()
            Label33.Show()
        Else
            Label33.Hide()
            ComboBox2.Hide()

        End If
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Pressing Enter sends Tab, so focus moves to the next control in tab order.
    ''' </summary>
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisper.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Allows digits (codes 48 to 57), backspace (8) and a period (46). Any other key is dropped by
    ''' setting Handled. A second period is dropped because the text already contains one.
    ''' </summary>
    Private Sub txtdisper_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdisper.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtdisper.Text.Contains(".") = True Then
            e.Handled = True
        End If

    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdisper.TextChanged

    End Sub

    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Pressing Enter jumps straight to the tax percentage box, skipping tab order.
    ''' </summary>
    Private Sub txtdisamt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtdisamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmbtaxper.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Uses the same key filter as txtdisper: digits, backspace and a single period.
    ''' </summary>
    Private Sub txtdisamt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtdisamt.KeyPress
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
        ElseIf Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 46 And txtdisamt.Text.Contains(".") = True Then
            e.Handled = True
        End If

    End Sub

    Private Sub txtdisamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdisamt.TextChanged

    End Sub

    ''' <summary>
    ''' The tax group box and tax percentage box are shown or hidden together.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            GroupBox1.Show()
            cmbtaxper.Show()
        Else
            GroupBox1.Hide()
            cmbtaxper.Hide()


        End If
    End Sub

    Private Sub lblreturnamt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblreturnamt.Click

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub txtnetamt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtnetamt.TextChanged
        ' Return amount is net minus received, rounded to two places. For example, net 950 and
        ' received 1000 give -50. It is recalculated only when the net amount changes.
        lblreturnamt.Text = Math.Round(Val(txtnetamt.Text) - Val(txtrecamt.Text), 2)
        ' A received amount that is 0 or not numeric shows a return of 0 instead of the full net
        ' amount.
        If Val(txtrecamt.Text) = 0 Then
            lblreturnamt.Text = 0
        End If
    End Sub

    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' The table is emptied first, so the print rows come only from the current grid.
        cmd = New OleDbCommand("delete from reporsale", cnt)
        cmd.ExecuteNonQuery()

        Try
            cmd = New OleDbCommand("select address2,phone1 from accmaster where accname=?", cnt)
            cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
            ' Resetting these keeps a previous party's address and phone from being printed for a
            ' party that has no account row.
            add2 = Nothing
            mob1 = Nothing
            reader = cmd.ExecuteReader
            While reader.Read
                ' add2 and mob1 are form fields. When no account matches, they are left empty
                ' for this print.
                add2 = reader(0)
                mob1 = reader(1)
            End While

            reader.Close()


            ' Each grid row becomes one report row, and its serial number is i + 1, so the first
            ' line is 1. The bill-level values are repeated on every row.
            For i As Integer = 0 To DataGridView1saleentry.Rows.Count - 1


                ' OleDb ignores parameter names and binds by position. The 30 AddWithValue calls
                ' must therefore stay in the exact order of the 30 listed columns.
                cmd = New OleDbCommand("insert into reporsale(saledate,invnosale,partyname,netamounttotal,productname,rateamt,qty,totalamountmiddle,remarks,disper1,disper2,codemanual,partyadd1,head2,serialno,netamt,netrate,msrname,noofitem,totalamount,totaldiscount,tottaltax,transportname,lrno,partyadd2,partymob1,cashdison,cashdispercentage,cashdisamt,frieghttotal) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", DateTimePicker1.Text)
                cmd.Parameters.AddWithValue("?", txtinvno.Text)
                cmd.Parameters.AddWithValue("?", cmbpartyname.Text)
                cmd.Parameters.AddWithValue("?", txtnetamt.Text)
                ' Grid cells map as 0 product name, 1 rate, 2 quantity, 3 middle total, 7 and 8
                ' the two discount percentages, 11 manual code, and 10 line net amount.
                ' Convert.ToString turns a null cell into an empty string.
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(1).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(2).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(3).Value))
                cmd.Parameters.AddWithValue("?", txtremarks.Text)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(7).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(8).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(11).Value))
                cmd.Parameters.AddWithValue("?", txtpartydetals.Text)
                ' The head2 column receives the received amount from txtrecamt.
                cmd.Parameters.AddWithValue("?", txtrecamt.Text)
                cmd.Parameters.AddWithValue("?", CStr(i + 1))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(i).Cells(10).Value))
                ' Net rate is line amount over quantity, for example 500 / 4 = 125. Quantity 0
                ' gives 0.
                cmd.Parameters.AddWithValue("?", CStr(If(Val(DataGridView1saleentry.Rows(i).Cells(2).Value) = 0, 0, Val(DataGridView1saleentry.Rows(i).Cells(10).Value) / Val(DataGridView1saleentry.Rows(i).Cells(2).Value))))
                cmd.Parameters.AddWithValue("?", cmbperson.Text)
                cmd.Parameters.AddWithValue("?", Txtnoofitemsale.Text)
                cmd.Parameters.AddWithValue("?", txtbillamt.Text)
                cmd.Parameters.AddWithValue("?", txtproductdis.Text)
                cmd.Parameters.AddWithValue("?", txttaxamtfooter.Text)
                cmd.Parameters.AddWithValue("?", cmbtransport.Text)
                cmd.Parameters.AddWithValue("?", cmbvehıcla.Text)
                ' If no account row was read, the address and phone are sent as empty strings.
                cmd.Parameters.AddWithValue("?", If(add2, ""))
                cmd.Parameters.AddWithValue("?", If(mob1, ""))
                cmd.Parameters.AddWithValue("?", txtonamt.Text)
                cmd.Parameters.AddWithValue("?", txtper.Text)
                cmd.Parameters.AddWithValue("?", txtcashdisamt.Text)
                cmd.Parameters.AddWithValue("?", txtfrieght.Text)
                cmd.ExecuteNonQuery()

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click

    End Sub

    ''' <summary>
    ''' On Enter, adds the typed text to ComboBox1 and turns a GST label into its bare number, so
    ''' "GST18%" becomes 18. Any other tax text is left unchanged. It then moves focus to the rate
    ''' and hides GroupBox2 and TextBox3.
    ''' </summary>
    Private Sub TextBox1_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ComboBox1.Items.Add(TextBox1.Text)
            If cmbtaxper.Text = "GST0%" Then
                cmbtaxper.Text = 0
            End If
            If cmbtaxper.Text = "GST5%" Then
                cmbtaxper.Text = 5
            End If
            If cmbtaxper.Text = "GST12%" Then
                cmbtaxper.Text = 12
            End If
            If cmbtaxper.Text = "GST18%" Then
                cmbtaxper.Text = 18
            End If
            If cmbtaxper.Text = "GST28%" Then
                cmbtaxper.Text = 28
            End If
            txtrate.Select()
            GroupBox2.Hide()
            TextBox3.Hide()

        End If

    End Sub

    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Reduces stock only when salessetup's posstockmaintain reads 1. If there are several setup
    ''' rows, the last one read wins, and no rows leaves 0, which skips the stock step. For each
    ''' grid line, stockentry rows are matched on product (cell 0) and batch (cell 13).
    ''' </summary>
    Public Sub stockeffect()
        posstockmaintain = 0
        cmd = New OleDbCommand("select posstockmaintain from salessetup", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            posstockmaintain = reader(0)
        End While
        reader.Close()
        If posstockmaintain = 1 Then

            For a As Integer = 0 To DataGridView1saleentry.Rows.Count - 1
                cmd = New OleDbCommand("select * from stockentry where productname=? and batchno=?", cnt)
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(a).Cells(0).Value))
                cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(a).Cells(13).Value))
                reader = cmd.ExecuteReader
                ' HasRows only tests whether a row exists. The reader is closed at once so the
                ' update can run on the same connection.
                Dim found As Boolean = reader.HasRows
                reader.Close()

                If found Then
                    ' The quantity from cell 2 is placed into the SQL as a number. Quantity 3 on a
                    ' stock of 20 leaves 17. Text that is not numeric gives 0, so the stock does
                    ' not change. Every matching row is reduced.
                    cmd = New OleDbCommand("update stockentry set totalstock=totalstock -" & Val(Val(DataGridView1saleentry.Rows(a).Cells(2).Value)) & " where productname=? and batchno=?", cnt)
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(a).Cells(0).Value))
                    cmd.Parameters.AddWithValue("?", Convert.ToString(DataGridView1saleentry.Rows(a).Cells(13).Value))
                    cmd.ExecuteNonQuery()
                End If

                reader.Close()

            Next
        End If

    End Sub
End Class
