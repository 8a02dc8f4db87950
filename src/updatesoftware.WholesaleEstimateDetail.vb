' Adds missing tables and columns to an OLE DB database, and handles one button that opens the
' password-change form. Each schema step runs in its own Try with an empty Catch, so a step that
' throws is skipped silently and the next one still runs. This lets the routines run again on a
' database that already has some or all of the columns, as a clash makes that step fail and
' nothing else. Both routines use the form's cmd, cnt and reader members, and cnt must already be
' an open connection. In each table the create statement comes before the alters, since an alter
' on a missing table throws and is skipped.
Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds salewholsaleestmatedetail one column at a time. Each block pairs an ALTER with an
    ''' UPDATE that sets the new column in every existing row. An exception from ExecuteNonQuery
    ''' jumps straight to the Catch, so the UPDATE runs only when the ALTER has just added the
    ''' column. On later runs the ALTER fails and existing values are not reset to '0'. A new column
    ''' goes in a new block of the same shape, so one failure cannot stop the others.
    ''' </summary>
    Public Sub saleentrywholestimatedetails()

        Try
            ' If the table already exists, CREATE throws and the UPDATE below is skipped. When the
            ' table is new, the UPDATE matches no rows.
            cmd = New OleDbCommand("create table salewholsaleestmatedetail (ascno number);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        ' When the CREATE above has just made the table, ascno already exists, so this ALTER
        ' throws and the block does nothing. The block only takes effect on a table that exists
        ' without ascno.
        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column ascno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            ' reader.Close runs only after both statements succeed. Any exception it raises falls
            ' into the same empty Catch after the column work is already done, and every later
            ' block here follows the same pattern.
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' Text columns are set to the string '0' in existing rows, in the same way as the
            ' number columns.
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column productname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set productname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column batchno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set batchno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            ' From here, each number column gets the same ALTER-then-UPDATE pair. After its first
            ' successful run, each of these blocks fails at its ALTER and leaves the stored data
            ' alone.
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column mrprate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set mrprate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column purrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set purrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column saleqty number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set saleqty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column salefree number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set salefree='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column disper1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set disper1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column disamt1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set disamt1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column amount number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set amount='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column totaldis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column onamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set onamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column gstper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set gstper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            ' This block adds gstamt and sets it to '0' in existing rows.
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            ' This repeats the gstamt block above. Once gstamt exists, the ALTER throws, so on
            ' every run this block leaves the table unchanged.
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            ' This datetime column has no UPDATE, so rows that exist when it is added keep a null
            ' expirydate.
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column expirydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column netrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set netrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column netamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column cessper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set cessper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column cessamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set cessamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            ' procode and accountcode are plain number columns, and adding them creates no link to
            ' any other table.
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column procode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set procode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column accountcode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set accountcode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            ' Existing rows get entryno 0, the same as every other numeric default in this
            ' routine.
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            ' Like expirydate, invdate is added with no default fill, so older rows hold null
            ' here.
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column invdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            ' accountname and seriesname are stored as text copies on each detail row. Existing
            ' rows get '0', not a real name.
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column seriesname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set seriesname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' pack2 and totalloose follow the same pattern: a number column whose existing rows
            ' are set to 0.
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column pack2 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set pack2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column totalloose number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set totalloose='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column netpurrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set netpurrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column salerate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set salerate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' itemscheme is a text column, so existing rows get the string '0' rather than a
            ' number.
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column itemscheme text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set itemscheme='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column actualrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set actualrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column itemnotes text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set itemnotes='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column itemnotes2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set itemnotes2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            ' itemwiseprofit is declared as text(255), not number. Any arithmetic on it has to
            ' convert the stored string first.
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column itemwiseprofit text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salewholsaleestmatedetail set itemwiseprofit='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            ' godownbranch is the one column here whose existing rows get 'G1' instead of '0'. As
            ' with the others, that default only applies on the run that adds the column.
            cmd = New OleDbCommand("alter table salewholsaleestmatedetail add column godownbranch text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' This UPDATE has no WHERE clause, so every row present at that moment gets 'G1'.
            cmd = New OleDbCommand("update salewholsaleestmatedetail set godownbranch='G1'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Reads the user id from the login form's text box, not from this form.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' The message appears when the user id is empty. A password may be empty, as a login
        ' may have none.
        If login.txtuserid.Text = "" Then
            MsgBox("<---- Please Type User And Password ---->")
        Else
            ' The id is copied to the home page label before the password form opens. Code that
            ' reads the current user from that label then sees this id.
            homepage.Label2user.Text = login.txtuserid.Text
            ' AddOwnedForm makes this form the owner of Change_Password. WinForms keeps an owned
            ' form in front of its owner and minimizes and closes it along with the owner.
            Call AddOwnedForm(Change_Password)
            ' Show opens the form modelessly, so this handler returns at once and the user can
            ' still reach the owner.
            Change_Password.Show()
        End If
    End Sub

    ''' <summary>
    ''' Creates billingoppcash, then adds an entry date, one decimal column per denomination from
    ''' rs1 to rs2000, and a totalamt column. Unlike the routine above, no UPDATE follows any ALTER,
    ''' so columns added to an existing table hold null in older rows. Each step has its own Try, so
    ''' a column that already exists is skipped and the later columns are still attempted.
    ''' </summary>
    Public Sub openingcashsetup()
        Try
            ' If the table already exists, this CREATE throws. The alters below still run and add
            ' any column it lacks.
            cmd = New OleDbCommand("create table billingoppcash (sno decimal);", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' Only the date of the entry is stored here. Nothing in this routine fills it in.
            cmd = New OleDbCommand("alter table billingoppcash add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' rs1 and the columns after it hold one figure per currency denomination, all declared
            ' as decimal.
            cmd = New OleDbCommand("alter table billingoppcash add column rs1 decimal", cnt)
            ' There is no reader.Close after the CREATE above, but each ALTER block closes the
            ' reader after its statement succeeds. Any failure there is swallowed by the empty
            ' Catch.
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table billingoppcash add column rs2 decimal", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table billingoppcash add column rs5 decimal", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table billingoppcash add column rs10 decimal", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table billingoppcash add column rs20 decimal", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table billingoppcash add column rs50 decimal", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table billingoppcash add column rs100 decimal", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table billingoppcash add column rs200 decimal", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' The rs500, rs1000 and rs2000 columns are added in the same way as the smaller
            ' denominations. Missing ones are added, and existing ones make the ALTER throw and
            ' get skipped.
            cmd = New OleDbCommand("alter table billingoppcash add column rs500 decimal", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table billingoppcash add column rs1000 decimal", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table billingoppcash add column rs2000 decimal", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' totalamt is only a stored column. This routine does not compute it from the
            ' denomination columns, so whatever writes the rows must keep it consistent.
            cmd = New OleDbCommand("alter table billingoppcash add column totalamt decimal", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

    End Sub

End Class
