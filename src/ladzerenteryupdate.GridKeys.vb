' Handles keyboard shortcuts on the account grid: it opens related forms for the selected account,
' loads that account's full record into the entry form for editing, and deletes the account after
' several safeguards. Every branch reads the current grid row, where cell 0 holds the id, cell 1
' the account name and cell 3 the value compared with "Defult". Database work goes through the
' shared connection.cnt, and the delete path reuses the shared connection.cmd and
' connection.reader for each query in turn. A delete runs in a fixed order: usage checks, file
' backup, the "Defult" guard, user confirmation, the row delete, then removal of the row from the
' grid.
Imports System.Data.OleDb
Partial Public Class ladzerenteryupdate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each key is tested in a separate If, and one KeyCode matches at most one of these values, so
    ''' one keystroke runs one branch.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.ShiftKey Then
            Me.GroupBox4.Show()
            accountinfo()
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        If e.KeyCode = Keys.F3 Then
            ' AddOwnedForm makes ladzerentery owned by this form, so it stays in front of it and
            ' closes or minimizes with it; F3 shows the form without loading any record.
            Me.AddOwnedForm(ladzerentery)
            ladzerentery.Show()
        End If
        ' F5 is the only branch that checks CurrentRow first; appending "" turns an empty or null
        ' cell into an empty string before it is assigned to Text.
        If e.KeyCode = Keys.F5 AndAlso DataGridView1.CurrentRow IsNot Nothing Then
            ladgeraccountsingle.txtname.Text = DataGridView1.CurrentRow.Cells(1).Value & ""
            ladgeraccountsingle.TextBox1.Text = DataGridView1.CurrentRow.Cells(2).Value & ""
            Me.AddOwnedForm(ladgeraccountsingle)
            ladgeraccountsingle.Show()
        End If
        If e.KeyCode = Keys.F4 Then
            Me.AddOwnedForm(ladzerentery)
            ladzerentery.Show()
            ' Before the form is filled, accountgrouplist is closed and the buttons are switched
            ' so that Button2 and Button3 show and Button1 is hidden.
            accountgrouplist.Close()
            ladzerentery.Button2.Show()
            ladzerentery.Button3.Show()
            ladzerentery.Button1.Hide()

            Try
                Dim ds As New DataSet
                Dim sql As String
                sql = "select * from accountnameentry where accname=?"

                ' OLE DB binds "?" placeholders by position, so the parameter name passed to
                ' AddWithValue has no effect; the value from cell 1 fills the only placeholder.
                Dim da As New OleDb.OleDbDataAdapter(sql, connection.cnt)
                da.SelectCommand.Parameters.AddWithValue("?", Me.DataGridView1.CurrentRow.Cells(1).Value & "")
                Dim cb = New OleDbCommandBuilder(da)
                da.Fill(ds, "accountnameentry")
                ladzerentery.txtaccountnameedit.Text = ds.Tables(0).Rows(0).Item(2)
                ladzerentery.TextBox5.Text = ds.Tables(0).Rows(0).Item(0)
                ladzerentery.cmbgroup.Text = ds.Tables(0).Rows(0).Item(1)
                ladzerentery.txtname.Text = ds.Tables(0).Rows(0).Item(2)
                ladzerentery.txtaddress1.Text = ds.Tables(0).Rows(0).Item(3)
                ladzerentery.txtaddress2.Text = ds.Tables(0).Rows(0).Item(4)
                ladzerentery.cmbcity.Text = ds.Tables(0).Rows(0).Item(5)
                ladzerentery.txtpicode.Text = ds.Tables(0).Rows(0).Item(6)
                ladzerentery.txtmob1.Text = ds.Tables(0).Rows(0).Item(7)
                ladzerentery.txtmoB2.Text = ds.Tables(0).Rows(0).Item(8)
                ladzerentery.txtemail.Text = ds.Tables(0).Rows(0).Item(9)
                ladzerentery.txtpanno.Text = ds.Tables(0).Rows(0).Item(10)
                ladzerentery.txtaadharno.Text = ds.Tables(0).Rows(0).Item(11)
                ladzerentery.txtregno.Text = ds.Tables(0).Rows(0).Item(12)
                ladzerentery.txtdropp.Text = ds.Tables(0).Rows(0).Item(13)
                ladzerentery.txtcropp.Text = ds.Tables(0).Rows(0).Item(14)
                ladzerentery.txtcreditlimit.Text = ds.Tables(0).Rows(0).Item(15)
                ladzerentery.cmbstate.Text = ds.Tables(0).Rows(0).Item(16)
                ladzerentery.cmbperson.Text = ds.Tables(0).Rows(0).Item(17)
                ladzerentery.txtdlno.Text = ds.Tables(0).Rows(0).Item(18)
                ladzerentery.cmbhqtname.Text = ds.Tables(0).Rows(0).Item(21)
                ladzerentery.cmbbillingon.Text = ds.Tables(0).Rows(0).Item(22)
                ' The picker parses the column value as text, so a value it cannot read as a date
                ' throws here and leaves the last field unfilled.
                ladzerentery.DateTimePicker1oppdate.Text = ds.Tables(0).Rows(0).Item(23)
                ladzerentery.txtprintingname.Text = ds.Tables(0).Rows(0).Item(24)


            Catch ex As Exception
                ' A failure stops filling at the field where it happened, and earlier fields keep
                ' the values already set; a null column, for example, cannot convert to String.
                ' The "Defult" check below still runs afterwards.
                MsgBox(ex.Message)
            End Try
            ' When the loaded address1 reads "Defult", the name, group and address1 fields are
            ' disabled, so that record's identity fields cannot be edited on this form.
            If ladzerentery.txtaddress1.Text = "Defult" Then
                ladzerentery.txtname.Enabled = False
                ladzerentery.cmbgroup.Enabled = False
                ladzerentery.txtaddress1.Enabled = False
            End If

        End If
        ' Enter runs the same steps as F4: it shows the entry form, switches its buttons and loads
        ' the selected account by name.
        If e.KeyCode = Keys.Enter Then
            Me.AddOwnedForm(ladzerentery)
            ladzerentery.Show()
            accountgrouplist.Close()
            ladzerentery.Button2.Show()
            ladzerentery.Button3.Show()
            ladzerentery.Button1.Hide()
            Try
                Dim ds As New DataSet
                Dim sql As String
                sql = "select * from accountnameentry where accname=?"

                Dim da As New OleDb.OleDbDataAdapter(sql, connection.cnt)
                da.SelectCommand.Parameters.AddWithValue("?", Me.DataGridView1.CurrentRow.Cells(1).Value & "")
                Dim cb = New OleDbCommandBuilder(da)
                da.Fill(ds, "accountnameentry")
                ladzerentery.txtaccountnameedit.Text = ds.Tables(0).Rows(0).Item(2)
                ladzerentery.TextBox5.Text = ds.Tables(0).Rows(0).Item(0)
                ladzerentery.cmbgroup.Text = ds.Tables(0).Rows(0).Item(1)
                ladzerentery.txtname.Text = ds.Tables(0).Rows(0).Item(2)
                ladzerentery.txtaddress1.Text = ds.Tables(0).Rows(0).Item(3)
                ladzerentery.txtaddress2.Text = ds.Tables(0).Rows(0).Item(4)
                ladzerentery.cmbcity.Text = ds.Tables(0).Rows(0).Item(5)
                ladzerentery.txtpicode.Text = ds.Tables(0).Rows(0).Item(6)
                ladzerentery.txtmob1.Text = ds.Tables(0).Rows(0).Item(7)
                ladzerentery.txtmoB2.Text = ds.Tables(0).Rows(0).Item(8)
                ladzerentery.txtemail.Text = ds.Tables(0).Rows(0).Item(9)
                ladzerentery.txtpanno.Text = ds.Tables(0).Rows(0).Item(10)
                ladzerentery.txtaadharno.Text = ds.Tables(0).Rows(0).Item(11)
                ladzerentery.txtregno.Text = ds.Tables(0).Rows(0).Item(12)
                ladzerentery.txtdropp.Text = ds.Tables(0).Rows(0).Item(13)
                ladzerentery.txtcropp.Text = ds.Tables(0).Rows(0).Item(14)
                ladzerentery.txtcreditlimit.Text = ds.Tables(0).Rows(0).Item(15)
                ladzerentery.cmbstate.Text = ds.Tables(0).Rows(0).Item(16)
                ladzerentery.cmbperson.Text = ds.Tables(0).Rows(0).Item(17)
                ladzerentery.txtdlno.Text = ds.Tables(0).Rows(0).Item(18)
                ladzerentery.cmbhqtname.Text = ds.Tables(0).Rows(0).Item(21)
                ladzerentery.cmbbillingon.Text = ds.Tables(0).Rows(0).Item(22)
                ladzerentery.DateTimePicker1oppdate.Text = ds.Tables(0).Rows(0).Item(23)
                ladzerentery.txtprintingname.Text = ds.Tables(0).Rows(0).Item(24)


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            If ladzerentery.txtaddress1.Text = "Defult" Then
                ladzerentery.txtname.Enabled = False
                ladzerentery.cmbgroup.Enabled = False
                ladzerentery.txtaddress1.Enabled = False
            End If
        End If

        If e.KeyCode = Keys.Delete Then
            Try
                ' The name is read once and reused in every lookup below, with "" appended so that
                ' an empty cell gives an empty string.
                Dim accname As String = Me.DataGridView1.CurrentRow.Cells(1).Value & ""
                ' The query has two placeholders, so two positional parameters are added, both
                ' with the same name.
                connection.cmd = New OleDbCommand("select invno from saleentry where customername=? and customername=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", accname)
                connection.cmd.Parameters.AddWithValue("?", accname)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    MsgBox("SORRY NO DELETE ACCOUNT NAME BECOUSE SALE RETAIL INV NO : " & connection.reader.Item(0))
                    Exit Sub
                End While
                ' The reader is closed before the next command runs on the shared connection.
                connection.reader.Close()
                connection.cmd = New OleDbCommand("select invno from entryno where customername=? and customername=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", accname)
                connection.cmd.Parameters.AddWithValue("?", accname)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    MsgBox("SORRY NO DELETE ACCOUNT NAME BECOUSE SALE RETAIL INV NO : " & connection.reader.Item(0))
                    Exit Sub
                End While
                connection.reader.Close()
                ' This table and the ones below match on their own column names (accountname,
                ' suppliername), but each is filtered by the same account name.
                connection.cmd = New OleDbCommand("select billno from incomeexp where accountname=? and accountname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", accname)
                connection.cmd.Parameters.AddWithValue("?", accname)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    MsgBox("SORRY NO DELETE ACCOUNT NAME BECOUSE INCOME/EXP ENTRY NO : " & connection.reader.Item(0))
                    Exit Sub
                End While
                connection.reader.Close()
                connection.cmd = New OleDbCommand("select entryno from purchasesdetails where suppliername=? and suppliername=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", accname)
                connection.cmd.Parameters.AddWithValue("?", accname)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    MsgBox("SORRY NO DELETE ACCOUNT NAME BECOUSE PURCHASE ENTRY NO : " & connection.reader.Item(0))
                    Exit Sub
                End While
                connection.reader.Close()
                connection.cmd = New OleDbCommand("select entryno from purchasesentry where suppliername=? and suppliername=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", accname)
                connection.cmd.Parameters.AddWithValue("?", accname)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    MsgBox("SORRY NO DELETE ACCOUNT NAME BECOUSE PURCHASE ENTRY NO : " & connection.reader.Item(0))
                    Exit Sub
                End While
                connection.reader.Close()
                connection.cmd = New OleDbCommand("select entryno from billwiseentry where accountname=? and accountname=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", accname)
                connection.cmd.Parameters.AddWithValue("?", accname)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    MsgBox("SORRY NO DELETE ACCOUNT NAME BECOUSE BILL WISE ENTRY NO : " & connection.reader.Item(0))
                    Exit Sub
                End While
                connection.reader.Close()
                ' The lookups cover nine tables in all; finding the name in any one of them stops
                ' the delete before the backup is made.
                connection.cmd = New OleDbCommand("select invno from itemtakedetails where customername=? and customername=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", accname)
                connection.cmd.Parameters.AddWithValue("?", accname)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    MsgBox("SORRY NO DELETE ACCOUNT NAME BECOUSE ' ITEM TAKE TO CUSTOMER ' ENTRY NO : " & connection.reader.Item(0))
                    Exit Sub
                End While
                connection.reader.Close()
                connection.cmd = New OleDbCommand("select orderno from orderentry where customername=? and customername=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", accname)
                connection.cmd.Parameters.AddWithValue("?", accname)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    MsgBox("SORRY NO DELETE ACCOUNT NAME BECOUSE 'ORDER ENTRY ' INV NO : " & connection.reader.Item(0))
                    Exit Sub
                End While
                connection.reader.Close()
                connection.cmd = New OleDbCommand("select orderno from orderdetails where customername=? and customername=?", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", accname)
                connection.cmd.Parameters.AddWithValue("?", accname)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    MsgBox("SORRY NO DELETE ACCOUNT NAME BECOUSE 'ORDER ENTRY ' INV NO : " & connection.reader.Item(0))
                    Exit Sub
                End While
                connection.reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' This closes a reader left open by an exception or by an early Exit Sub inside
                ' the loops.
                If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
            End Try
            Try
                ' Backup
                Dim backup As String
                backup = Application.StartupPath + "\BACKUP\" & Now.Day & "\" & Now.Month & "\" & Now.Year & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & ".mdb"
                Dim path As String
                path = Application.StartupPath + "\tortanix1.mdb"
                ' The copy name is built from unpadded date and time parts, then the fixed text
                ' and the account name; for example, minute 7 appears as "7" and account ABC ends
                ' the name with "Account name DeleteABC.mdb". File.Copy is called without
                ' overwrite, so a second delete of the same account within the same second throws.
                System.IO.File.Copy(path, Application.StartupPath + "\BACKUP\" & Now.Day & "-" & Now.Month & "-" & Now.Year & "-" & Now.Hour & "-" & Now.Minute & "-" & Now.Second & "Account name Delete" & DataGridView1.CurrentRow.Cells(1).Value & ".mdb")
                ' End backup
            Catch ex As Exception

                ' A failed backup is reported but does not stop the delete.
                MsgBox(ex.Message)
            End Try
            Try
                ' The guard runs after the backup, so a "Defult" account is copied to the backup
                ' folder and then refused with the message.
                If Me.DataGridView1.CurrentRow.Cells(3).Value = "Defult" Then
                    MsgBox("<-- Sorry No Delete/Modify Account, Please Contact Service Provider -->")
                    Exit Sub
                End If
                ' The copy is already on disk when this prompt appears, so answering No still
                ' leaves the backup file.
                If MsgBox("DO YOU WANT TO ACCOUNT DELETE : " & Me.DataGridView1.CurrentRow.Cells(1).Value & " ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' The row is deleted by the id in cell 0, not by name, so only this record is
                    ' removed even if other rows share the name.
                    connection.cmd = New OleDbCommand("delete from accountnameentry where idno=?", connection.cnt)
                    connection.cmd.Parameters.AddWithValue("?", Me.DataGridView1.CurrentRow.Cells(0).Value)
                    connection.cmd.ExecuteNonQuery()
                    MsgBox("SUCCESS DELETE --> " & Me.DataGridView1.CurrentRow.Cells(1).Value & "")
                    ' The grid row is removed in place instead of being reloaded from the table,
                    ' so the grid matches the database without running another query.
                    DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
                End If
            Catch ex As Exception
                ' A failure in the guard, prompt or delete is shown, and the grid row stays in
                ' place when ExecuteNonQuery throws.
                MsgBox(ex.Message)
            End Try
        End If

    End Sub
End Class
