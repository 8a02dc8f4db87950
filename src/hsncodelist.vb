''' <summary>
''' A Windows form that lists HSN/SAC codes with their IGST percentage from the table
''' hsnsaccodename, and lets the user add, view, change or delete a record, or pick one for the
''' product entry form. The grid holds only code and IGST. Button1 or F4 fetches the full row into
''' the edit panel GroupBox2 and remembers its code and IGST, and delete (Button6) and update
''' (Button7) later find the row by that remembered pair, so they depend on a prior load. Save
''' (Button5) inserts a new row. Every handler uses the shared cmd and reader variables on the
''' connection cnt, and each change reloads the grid with the same sorted query.
''' </summary>
Public Class hsncodelist

    ''' <summary>
    ''' Code of the record last loaded into the panel, set by Button1 or F4. Delete and update match
    ''' on it, so edits to the code text box never change which row they remove. It stays Nothing
    ''' until a record is loaded.
    ''' </summary>
    Private loadedhsncode As Object
    ''' <summary>
    ''' IGST of the loaded record, which is the second half of the key that delete and update match
    ''' on.
    ''' </summary>
    Private loadedigstper As Object

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub hsncodelist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Delete and update stay hidden until a record is loaded, and the panel is hidden so the
        ' grid is the first thing shown.
        Button6.Hide()
        Button7.Hide()
        GroupBox2.Hide()
        Try
            DataGridView1.Rows.Clear()
            ' Only the two columns the grid shows are read, sorted by code, and this same query
            ' refreshes the grid after each save, delete and update.
            cmd = New OleDb.OleDbCommand("select hsnsaccode,igstper from hsnsaccodename order by hsnsaccode asc ", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1.Rows.Add(reader(0), reader(1))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Focus goes to the grid so that its F3, F4, Enter and Escape keys work at once.
        DataGridView1.Select()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        txthsncodename.Text = ""
        txtshortname.Text = ""
        ' New-entry mode resets only code, short name and unit, with PCS as the default unit.
        ' SGST, CGST, IGST, cess and GST type keep whatever values they last had.
        txtunitname.Text = "PCS"
        Button5.Show()
        Button6.Hide()
        Button7.Hide()
        GroupBox2.Show()
        txthsncodename.Select()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' A row is identified by code and IGST together, the same pair that the delete and
            ' update commands use. If the grid is empty, CurrentRow is Nothing, so the exception
            ' is caught and shown, and the panel still opens below.
            cmd = New OleDb.OleDbCommand("select * from hsnsaccodename where hsnsaccode=? and igstper=? ", cnt)
            cmd.Parameters.AddWithValue("@hsnsaccode", DataGridView1.CurrentRow.Cells(0).Value)
            cmd.Parameters.AddWithValue("@igstper", DataGridView1.CurrentRow.Cells(1).Value)
            loadedhsncode = DataGridView1.CurrentRow.Cells(0).Value
            loadedigstper = DataGridView1.CurrentRow.Cells(1).Value
            reader = cmd.ExecuteReader
            While reader.Read
                ' Fields are read by position in the table's column order: code, short name, unit,
                ' SGST, CGST, IGST, cess %, cess amount, GST type. The insert statements rely on
                ' the same order.
                txthsncodename.Text = reader(0)
                txtshortname.Text = reader(1)
                txtunitname.Text = reader(2)
                txtsgstper.Text = reader(3)
                txtcgstper.Text = reader(4)
                txtigstper.Text = reader(5)
                txtcessper.Text = reader(6)
                txtcessamt.Text = reader(7)
                cmbgsttype.Text = reader(8)
            End While
            reader.Close()
        Catch ex As Exception
            ' After a failure the reader may still be open, and it has to be closed before cnt can
            ' run the next command.
            If reader IsNot Nothing Then reader.Close()
            MsgBox(ex.Message)
        End Try
        ' This switches to edit mode, with Save hidden and Delete and Update shown.
        Button5.Hide()
        Button6.Show()
        Button7.Show()
        GroupBox2.Show()
        txthsncodename.Select()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' F3 only opens the panel and resets neither the fields nor the buttons, so whichever mode
        ' was last set stays active.
        If e.KeyCode = Keys.F3 Then
            GroupBox2.Show()
            txthsncodename.Select()
        ElseIf e.KeyCode = Keys.F4 Then
            ' F4 does the same load as Button1 and switches to edit mode the same way.
            Try
                cmd = New OleDb.OleDbCommand("select * from hsnsaccodename where hsnsaccode=? and igstper=? ", cnt)
                cmd.Parameters.AddWithValue("@hsnsaccode", DataGridView1.CurrentRow.Cells(0).Value)
                cmd.Parameters.AddWithValue("@igstper", DataGridView1.CurrentRow.Cells(1).Value)
                loadedhsncode = DataGridView1.CurrentRow.Cells(0).Value
                loadedigstper = DataGridView1.CurrentRow.Cells(1).Value
                reader = cmd.ExecuteReader
                While reader.Read
                    txthsncodename.Text = reader(0)
                    txtshortname.Text = reader(1)
                    txtunitname.Text = reader(2)
                    txtsgstper.Text = reader(3)
                    txtcgstper.Text = reader(4)
                    txtigstper.Text = reader(5)
                    txtcessper.Text = reader(6)
                    txtcessamt.Text = reader(7)
                    cmbgsttype.Text = reader(8)
                End While
                reader.Close()
            Catch ex As Exception
                If reader IsNot Nothing Then reader.Close()
                MsgBox(ex.Message)
            End Try
            Button5.Hide()
            Button6.Show()
            Button7.Show()
            GroupBox2.Show()
            txthsncodename.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        ElseIf e.KeyCode = Keys.Enter Then
            ' Enter hands the selected row to productnameentry and closes this form. The IGST
            ' value fills both the purchase and the sale tax boxes. The row count check keeps
            ' CurrentRow from being Nothing.
            If DataGridView1.Rows.Count > 0 Then
                productnameentry.txthsncode.Text = DataGridView1.CurrentRow.Cells(0).Value
                productnameentry.cmbpurtax.Text = DataGridView1.CurrentRow.Cells(1).Value
                productnameentry.cmbsaletax.Text = DataGridView1.CurrentRow.Cells(1).Value
                productnameentry.cmbsaletax.Select()
                Me.Close()
            Else
                MsgBox("< Please Select HSN / SAC CODE >")
            End If
        End If
    End Sub

    Private Sub txtsearchgstper_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsearchgstper.TextChanged
        Try
            DataGridView1.Rows.Clear()
            ' The search box filters on the code, not the tax rate, with wildcards on both sides,
            ' so "30" matches both "3004" and "8530". The results are not sorted, and empty text
            ' matches every non-null code.
            cmd = New OleDb.OleDbCommand("select hsnsaccode,igstper from hsnsaccodename where hsnsaccode like ?", cnt)
            cmd.Parameters.AddWithValue("@search", "%" & txtsearchgstper.Text & "%")
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1.Rows.Add(reader(0), reader(1))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbproductname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txthsncodename.KeyDown
        If e.KeyCode = Keys.Escape Then
            GroupBox2.Hide()
            DataGridView1.Select()
        End If
        If e.KeyCode = Keys.Enter Then
            ' Enter on the code copies it over any short name already typed, and then tab moves
            ' focus to the next field.
            txtshortname.Text = txthsncodename.Text
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub cmbproductname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txthsncodename.TextChanged

    End Sub

    ''' <summary>
    ''' The Enter handlers on the entry fields below send a tab to step through the panel in tab
    ''' order.
    ''' </summary>
    Private Sub txtcompanyname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtshortname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtcompanyname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtshortname.TextChanged

    End Sub

    Private Sub txtmfg_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtunitname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub txtmfg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtunitname.TextChanged

    End Sub

    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsgstper.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsgstper.TextChanged
        ' CGST always mirrors SGST, and IGST is their sum. For example, SGST "9" gives CGST 9 and
        ' IGST 18. Val reads the leading number and gives 0 for text that is not numeric.
        txtcgstper.Text = txtsgstper.Text
        txtigstper.Text = Val(txtsgstper.Text) + Val(txtcgstper.Text)
    End Sub

    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcessper.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcessper.TextChanged

    End Sub

    Private Sub TextBox6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtcessamt.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcessamt.TextChanged

    End Sub

    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbgsttype.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter on the GST type field moves focus to the Save button.
            Button5.Select()
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbgsttype.SelectedIndexChanged

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The rates are recomputed before saving, so the stored CGST and IGST match SGST even if
        ' those boxes were typed over.
        txtcgstper.Text = txtsgstper.Text
        txtigstper.Text = Val(txtsgstper.Text) + Val(txtcgstper.Text)
        ' SGST is checked before the code, so with both empty only the SGST message appears.
        If txtsgstper.Text = "" Then
            MsgBox(" Please Enter SGST % ")
            txtsgstper.Select()
        ElseIf txthsncodename.Text = "" Then
            MsgBox("< Please Enter HSN / HAC CODE >")
            txthsncodename.Select()
        Else
            If MsgBox("DO YOU WANT SAVE", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    ' Any reader left open on cnt is closed first, because the insert cannot run
                    ' while it is open.
                    reader.Close()
                    ' The insert is positional, so the nine values must follow the table's column
                    ' order. Values are sent as text from the boxes.
                    cmd = New OleDb.OleDbCommand("insert into hsnsaccodename values(?,?,?,?,?,?,?,?,? )", cnt)
                    cmd.Parameters.AddWithValue("@hsnsaccode", txthsncodename.Text)
                    cmd.Parameters.AddWithValue("@shortname", txtshortname.Text)
                    cmd.Parameters.AddWithValue("@unitname", txtunitname.Text)
                    cmd.Parameters.AddWithValue("@sgstper", txtsgstper.Text)
                    cmd.Parameters.AddWithValue("@cgstper", txtcgstper.Text)
                    cmd.Parameters.AddWithValue("@igstper", txtigstper.Text)
                    cmd.Parameters.AddWithValue("@cessper", txtcessper.Text)
                    cmd.Parameters.AddWithValue("@cessamt", txtcessamt.Text)
                    cmd.Parameters.AddWithValue("@gsttype", cmbgsttype.Text)
                    cmd.ExecuteNonQuery()
                    ' After a save the panel stays open for the next entry. Only code, short name
                    ' and unit are reset, and the rates carry over.
                    txthsncodename.Text = ""
                    txtshortname.Text = ""
                    txtunitname.Text = "PCS"

                    txthsncodename.Select()
                    Try
                        DataGridView1.Rows.Clear()
                        cmd = New OleDb.OleDbCommand("select hsnsaccode,igstper from hsnsaccodename order by hsnsaccode asc ", cnt)
                        reader = cmd.ExecuteReader
                        While reader.Read
                            DataGridView1.Rows.Add(reader(0), reader(1))
                        End While
                        reader.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                Catch ex As Exception
                    ' Any failure, such as a rejected duplicate, shows one generic message and
                    ' leaves the grid unrefreshed.
                    MsgBox("< Please Check HSN / SAC Entry >")
                    Exit Sub
                End Try
            End If
        End If

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The row removed is the one remembered at load time, not whatever the text boxes now
        ' hold.
        If MsgBox("DO YOU WANT TO D E L E T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            cmd = New OleDb.OleDbCommand("delete from hsnsaccodename where hsnsaccode=? and igstper=?", cnt)
            cmd.Parameters.AddWithValue("@hsnsaccode", loadedhsncode)
            cmd.Parameters.AddWithValue("@igstper", loadedigstper)
            Try
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
                ' On failure the panel stays open and the grid keeps its old rows.
                Exit Sub
            End Try
            txthsncodename.Text = ""
            txtshortname.Text = ""
            txtunitname.Text = "PCS"
            GroupBox2.Hide()
            DataGridView1.Select()
            ' The grid is rebuilt from the table so the deleted row disappears.
            Try
                DataGridView1.Rows.Clear()
                cmd = New OleDb.OleDbCommand("select hsnsaccode,igstper from hsnsaccodename order by hsnsaccode asc ", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1.Rows.Add(reader(0), reader(1))
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If MsgBox("DO YOU WANT TO UPDATE", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' Update is a delete followed by an insert. The delete matches the code and IGST of
            ' the record as it was loaded.
            Dim tr As OleDb.OleDbTransaction = Nothing
            ' Both commands are enlisted in tr, as OleDb requires for any command run while a
            ' transaction is open on the connection. If the insert fails, the delete is rolled
            ' back and the original row survives.
            Try
                tr = cnt.BeginTransaction()
                cmd = New OleDb.OleDbCommand("delete from hsnsaccodename where hsnsaccode=? and igstper=?", cnt)
                cmd.Transaction = tr
                cmd.Parameters.AddWithValue("@hsnsaccode", loadedhsncode)
                cmd.Parameters.AddWithValue("@igstper", loadedigstper)
                cmd.ExecuteNonQuery()
                cmd = New OleDb.OleDbCommand("insert into hsnsaccodename values(?,?,?,?,?,?,?,?,? )", cnt)
                cmd.Transaction = tr
                cmd.Parameters.AddWithValue("@hsnsaccode", txthsncodename.Text)
                cmd.Parameters.AddWithValue("@shortname", txtshortname.Text)
                cmd.Parameters.AddWithValue("@unitname", txtunitname.Text)
                cmd.Parameters.AddWithValue("@sgstper", txtsgstper.Text)
                cmd.Parameters.AddWithValue("@cgstper", txtcgstper.Text)
                cmd.Parameters.AddWithValue("@igstper", txtigstper.Text)
                cmd.Parameters.AddWithValue("@cessper", txtcessper.Text)
                cmd.Parameters.AddWithValue("@cessamt", txtcessamt.Text)
                cmd.Parameters.AddWithValue("@gsttype", cmbgsttype.Text)
                cmd.ExecuteNonQuery()
                tr.Commit()
            Catch ex As Exception
                ' tr is still Nothing here only if BeginTransaction itself failed, in which case
                ' there is nothing to roll back.
                If tr IsNot Nothing Then tr.Rollback()
                MsgBox("< Please Check HSN / SAC Entry >")
                Exit Sub
            End Try
            ' The panel closes only after a committed update, and then the grid is reloaded so
            ' that it shows any changed code or IGST.
            txthsncodename.Text = ""
            txtshortname.Text = ""
            txtunitname.Text = "PCS"
            GroupBox2.Hide()
            DataGridView1.Select()
            Try
                DataGridView1.Rows.Clear()
                cmd = New OleDb.OleDbCommand("select hsnsaccode,igstper from hsnsaccodename order by hsnsaccode asc ", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    DataGridView1.Rows.Add(reader(0), reader(1))
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

End Class
