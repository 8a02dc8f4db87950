' Brings two Access tables, productdiscountplan and bedtransfer, up to the expected column layout
' through the shared OleDb connection cnt and the shared command field cmd, and can be run again
' on a database at any stage. Each sub first tries to create its table with one column, then tries
' to add each further column in its own Try block whose error is discarded, so an existing table
' or column just skips that step. When a column is newly added, the rows already in the table get
' '0' in it at once. Most steps also close the shared reader field, inside the same Try.
Imports System.Data.sqlclient
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds the discount plan columns one by one; each block stands alone, so a failure in one
    ''' never stops the later ones.
    ''' </summary>
    Public Sub productdiscountplansetup()
        Try
            ' On a database that already has the table this throws, and the Catch also skips the
            ' update that follows.
            cmd = New OleDbCommand("create table productdiscountplan (partyname text(225));", cnt)
            cmd.ExecuteNonQuery()
            ' Matches no rows, since the table was created empty on the line before.
            cmd = New OleDbCommand("update productdiscountplan set partyname='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' On a brand-new table this fails because the create above already made partyname;
            ' either way the column ends up present.
            cmd = New OleDbCommand("alter table productdiscountplan add column partyname text(225)", cnt)
            cmd.ExecuteNonQuery()
            ' Sits after the alter in the same Try, so it runs only when the column was just
            ' added; for example, a table with 5 older rows gets partyname '0' in all 5, while a
            ' rerun fails at the alter and leaves current values alone.
            cmd = New OleDbCommand("update productdiscountplan set partyname='0'", cnt)
            cmd.ExecuteNonQuery()
            ' Inside the Try, any exception from this call is caught after the column work has
            ' already run and does not undo it.
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table productdiscountplan add column productname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productdiscountplan set productname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table productdiscountplan add column groupname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productdiscountplan set groupname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' The column is named comapny exactly as written here, so any query on it must use
            ' that spelling.
            cmd = New OleDbCommand("alter table productdiscountplan add column comapny text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productdiscountplan set comapny='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' fromdate and todate get no update, so rows that existed before these columns were
            ' added are left without a value in them.
            cmd = New OleDbCommand("alter table productdiscountplan add column fromdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table productdiscountplan add column todate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' disper, disamt and the code and idno columns below are decimal columns, seeded with
            ' '0' the same way when they are first added.
            cmd = New OleDbCommand("alter table productdiscountplan add column disper decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productdiscountplan set disper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table productdiscountplan add column disamt decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productdiscountplan set disamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table productdiscountplan add column PARTYCODE decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productdiscountplan set PARTYCODE='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try
            cmd = New OleDbCommand("alter table productdiscountplan add column PRODUCTCODE decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productdiscountplan set PRODUCTCODE='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try
            cmd = New OleDbCommand("alter table productdiscountplan add column GROUPCODE decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productdiscountplan set GROUPCODE='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table productdiscountplan add column COMAPNYCODE decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productdiscountplan set COMAPNYCODE='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table productdiscountplan add column idno decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productdiscountplan set idno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same step-by-step pattern for bedtransfer, with entryno as the column the table is created
    ''' with.
    ''' </summary>
    Public Sub bedtransfersetup()
        Try
            cmd = New OleDbCommand("create table bedtransfer (entryno decimal);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update bedtransfer set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table bedtransfer add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
            ' Runs only when entrydate was just added, so dates already stored are never
            ' overwritten on a rerun.
            cmd = New OleDbCommand("update bedtransfer set entrydate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table bedtransfer add column regno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update bedtransfer set regno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table bedtransfer add column oldbed text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update bedtransfer set oldbed='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table bedtransfer add column newbed text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update bedtransfer set newbed='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' renperday is stored as text, not decimal, and is seeded with '0' like the other text
            ' columns.
            cmd = New OleDbCommand("alter table bedtransfer add column renperday text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update bedtransfer set renperday='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
