' Brings an OLE DB (Access-style) database up to the schema this program expects by making sure
' two tables, samplesetup and opdbill, exist with a fixed set of columns. Each routine first tries
' to create its table, then adds columns one at a time, each in its own Try block followed by an
' UPDATE that writes a default value. Errors such as "table already exists" or "column already
' exists" are swallowed, so the routines can run on every start and only add what is missing. Both
' routines share the form's cmd, cnt and reader members, and cnt must be an open connection before
' either is called.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Xml.XPath
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ensures the samplesetup table and its flag columns exist, seeding each newly added column
    ''' with 'Y', 'N' or 'Person'. Because every step is in its own Try, a failed step never stops
    ''' the steps after it.
    ''' </summary>
    Sub samplesettingsetup()
        Try
            ' On a database that already has samplesetup, this CREATE throws and control jumps to
            ' the empty Catch, which also skips the UPDATE below.
            cmd = New OleDbCommand("create table samplesetup (nic text(255));", cnt)
            cmd.ExecuteNonQuery()
            ' The UPDATE has no WHERE clause, so it writes the value to every row the table holds
            ' at that moment. A table that was just created has no rows, so nothing is changed
            ' then.
            cmd = New OleDbCommand("update samplesetup set nic='Y'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        ' Each column follows the same pattern: ALTER adds the column, then UPDATE fills it. If
        ' the column already exists, the ALTER throws before the UPDATE runs, so values saved on
        ' an earlier run are not overwritten. For example, if personname was later set to 'N', a
        ' second run leaves it as 'N'.
        Try
            cmd = New OleDbCommand("alter table samplesetup add column personname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update samplesetup set personname='Y'", cnt)
            cmd.ExecuteNonQuery()
            ' Runs only after both commands succeed. Any error here is caught by the same empty
            ' Catch, and the column add and fill already done stay in place.
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table samplesetup add column contant text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update samplesetup set contant='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table samplesetup add column testcode text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update samplesetup set testcode='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table samplesetup add column testparameter text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update samplesetup set testparameter='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table samplesetup add column testgroup text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update samplesetup set testgroup='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        ' This column is the only one seeded with a word rather than 'Y' or 'N'.
        Try
            cmd = New OleDbCommand("alter table samplesetup add column personshowhide text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update samplesetup set personshowhide='Person'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        ' From here to the end of the routine, every newly added flag is seeded with 'N', while
        ' the columns above were seeded with 'Y'.
        Try
            cmd = New OleDbCommand("alter table samplesetup add column dateofbirth text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update samplesetup set dateofbirth='N'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table samplesetup add column nextdate text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update samplesetup set nextdate='N'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table samplesetup add column reportdate text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update samplesetup set reportdate='N'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table samplesetup add column manualpatient text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update samplesetup set manualpatient='N'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table samplesetup add column mobnovvi text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update samplesetup set mobnovvi='N'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table samplesetup add column billwisecalc text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update samplesetup set billwisecalc='N'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table samplesetup add column escautosavebillmsg text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update samplesetup set escautosavebillmsg='N'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table samplesetup add column autoregno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update samplesetup set autoregno='N'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        ' This is the last samplesetup column. The routine returns normally even if every step
        ' above failed.
        Try
            cmd = New OleDbCommand("alter table samplesetup add column billwisecashrec text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update samplesetup set billwisecashrec='N'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Ensures the opdbill table exists with the columns used for bill lines, using the same
    ''' create-then-add pattern as samplesetup. Each new column gets '0' as its default, except
    ''' deleterow, which gets 'delete', and the two date columns, which get no default.
    ''' </summary>
    Sub opdbillentry()
        Try
            ' Creates the table with servicename as its first column. If opdbill already exists,
            ' this step is skipped through the Catch.
            cmd = New OleDbCommand("create table opdbill (servicename text(255));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdbill set servicename='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        ' The servicename column was already declared by the CREATE above, so this ALTER throws
        ' when that create succeeded. In that case control falls into the empty Catch and the
        ' UPDATE in this block does not run.
        Try
            cmd = New OleDbCommand("alter table opdbill add column servicename text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdbill set servicename='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The column name is spelled doctocrname. Any code that reads or writes this column
            ' must use the same spelling.
            cmd = New OleDbCommand("alter table opdbill add column doctocrname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdbill set doctocrname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Numeric columns are declared with the generic Access type number. Their seeding
            ' UPDATE passes the literal as quoted text, '0'.
            cmd = New OleDbCommand("alter table opdbill add column chargername number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdbill set chargername='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table opdbill add column qty number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdbill set qty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table opdbill add column amount number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdbill set amount='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' This is the only opdbill column with a non-numeric default. Existing rows receive
            ' the text 'delete' when the column is first added.
            cmd = New OleDbCommand("alter table opdbill add column deleterow text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdbill set deleterow='delete'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table opdbill add column regno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdbill set regno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' No UPDATE follows this ALTER, so rows that already exist get a null regdate rather
            ' than a seeded value.
            cmd = New OleDbCommand("alter table opdbill add column regdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Same as regdate: existing rows keep a null opddate after the column is added.
            cmd = New OleDbCommand("alter table opdbill add column opddate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table opdbill add column patientremarks text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdbill set patientremarks='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table opdbill add column ascno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdbill set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The totaldis and totalpay columns, added next, start at 0 for rows that already
            ' exist. This means older bills read as having no discount and no payment until they
            ' are saved again.
            cmd = New OleDbCommand("alter table opdbill add column totaldis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdbill set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table opdbill add column totalpay number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdbill set totalpay='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table opdbill add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdbill set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The username and entrytime columns are text, yet like the numeric columns they are
            ' seeded with the string '0' rather than left empty.
            cmd = New OleDbCommand("alter table opdbill add column username text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdbill set username='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table opdbill add column entrytime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdbill set entrytime='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' This is the last column added to opdbill. Because its block is independent, a
            ' failure here does not undo any column added earlier.
            cmd = New OleDbCommand("alter table opdbill add column regbillno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdbill set regbillno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
