' Creates and extends four database tables through OleDb, one SQL statement at a time, using the
' shared cmd command field and the cnt connection, which must already be open. Each method first
' tries CREATE TABLE with one starting column. It then adds each further column in its own Try
' block with ALTER TABLE, usually followed by an UPDATE that sets the new column to '0' in
' existing rows. Every exception is caught and ignored, so a block whose table or column already
' exists stops at its first statement and the method moves on to the next block. Running a method
' again on an updated database therefore recreates nothing and does not reset stored values to
' '0'. The four methods touch different tables, so their relative call order does not matter.
Partial Public Class updatesoftware
    Inherits Form

    Dim add1 As String
    ''' <summary>
    ''' Builds the treatmententry table: servicename comes from CREATE TABLE, and remarks,
    ''' timeentry, regno, entrydate and doctorname are each added in separate blocks. Every block
    ''' runs whatever happened in the blocks before it, so a database with only some of these
    ''' columns gets just the missing ones.
    ''' </summary>
    Public Sub treatmententrysetup()
        Try
            ' On a fresh database the table is created and the UPDATE below changes no rows,
            ' because the new table is empty. If the table already exists, CREATE throws, the
            ' UPDATE is skipped, and control goes straight to the empty Catch.
            cmd = New OleDb.OleDbCommand("create table treatmententry (servicename text(255));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update treatmententry set servicename='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        ' The UPDATE runs only when the ALTER above it succeeds, so the '0' fill happens once,
        ' when the column first appears. For example, on the first run with 5 existing rows,
        ' remarks is added and all 5 rows get '0'. On the next run the ALTER throws, the UPDATE
        ' never executes, and whatever those 5 rows now hold in remarks is left alone.
        Try
            cmd = New OleDb.OleDbCommand("alter table treatmententry add remarks text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update treatmententry set remarks='0'", cnt)
            cmd.ExecuteNonQuery()
            ' Reached only when both statements above succeed; if either throws, this call is
            ' skipped along with the rest of the block.
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table treatmententry add timeentry text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update treatmententry set timeentry='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' regno is a number column in this table, while ultrasoundreport below declares its
            ' regno as text(255).
            cmd = New OleDb.OleDbCommand("alter table treatmententry add regno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update treatmententry set regno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' No UPDATE follows, so existing rows get no '0' fill for entrydate; they keep
            ' whatever the engine stores for a newly added datetime column.
            cmd = New OleDb.OleDbCommand("alter table treatmententry add entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' If the connection is not open, every ExecuteNonQuery in this method throws, each
            ' catch swallows it, and the method returns having changed nothing.
            cmd = New OleDb.OleDbCommand("alter table treatmententry add doctorname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update treatmententry set doctorname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds the bloodrequerestform table, starting with a numeric entryno. It then adds entrydate
    ''' and a run of text columns, each text column filled with '0' in existing rows only on the run
    ''' that adds it.
    ''' </summary>
    Public Sub bloodrequerestformsetup()
        Try
            ' entryno is created here as the table's first column; the next block also targets
            ' entryno, and whatever that statement raises is swallowed so the method carries on.
            cmd = New OleDb.OleDbCommand("create table bloodrequerestform (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update bloodrequerestform set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter bloodrequerestform opd add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update bloodrequerestform set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' This statement uses the ADD COLUMN form, while the blocks after it use plain ADD. It
            ' has no UPDATE, so existing rows are not given a value for entrydate.
            cmd = New OleDb.OleDbCommand("alter table bloodrequerestform add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' From here to the end, each block repeats one pattern for a single text column: add
            ' it, set it to '0' in all rows, then close reader. A failure in one block never
            ' prevents the blocks after it.
            cmd = New OleDb.OleDbCommand("alter table bloodrequerestform add moname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update bloodrequerestform set moname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table bloodrequerestform add bloodbank text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update bloodrequerestform set bloodbank='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table bloodrequerestform add remarks text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update bloodrequerestform set remarks='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table bloodrequerestform add bloodgroup text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update bloodrequerestform set bloodgroup='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table bloodrequerestform add asoname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update bloodrequerestform set asoname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table bloodrequerestform add rhname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update bloodrequerestform set rhname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' regno is numeric in this table, matching treatmententry, and the fill uses the same
            ' '0' literal as the text columns.
            cmd = New OleDb.OleDbCommand("alter table bloodrequerestform add regno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update bloodrequerestform set regno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table bloodrequerestform add patientname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update bloodrequerestform set patientname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table bloodrequerestform add woname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update bloodrequerestform set woname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table bloodrequerestform add atname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update bloodrequerestform set atname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' This adds a table column named add1; the class field add1 declared above is a
            ' separate value and is not read by this statement.
            cmd = New OleDb.OleDbCommand("alter table bloodrequerestform add add1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update bloodrequerestform set add1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table bloodrequerestform add poname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update bloodrequerestform set poname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table bloodrequerestform add psname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update bloodrequerestform set psname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Last column of this table; once this block ends, the method returns without
            ' reporting whether any statement succeeded.
            cmd = New OleDb.OleDbCommand("alter table bloodrequerestform add distname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update bloodrequerestform set distname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds the ultrasoundreport table. It is created with parametername, and remarksname, ascno,
    ''' testid, regno, entryno, entrydate and refby are then added, every one as text(255) and every
    ''' one filled with '0' when newly added.
    ''' </summary>
    Public Sub ultrasoundprintsetup()
        Try
            cmd = New OleDb.OleDbCommand("create table ultrasoundreport (parametername text(255));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update ultrasoundreport set parametername='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' All ALTER statements in this method use the ADD COLUMN form. Each UPDATE still
            ' depends on its ALTER succeeding in the same block.
            cmd = New OleDb.OleDbCommand("alter table ultrasoundreport add column remarksname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update ultrasoundreport set remarksname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table ultrasoundreport add column ascno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update ultrasoundreport set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table ultrasoundreport add column testid text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update ultrasoundreport set testid='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' regno, entryno and the ids are stored as text here, so the '0' fill is a text value,
            ' unlike the numeric regno in the other two tables.
            cmd = New OleDb.OleDbCommand("alter table ultrasoundreport add column regno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update ultrasoundreport set regno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table ultrasoundreport add column entryno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update ultrasoundreport set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' entrydate is text(255) in this table, so it receives the '0' fill, whereas the
            ' datetime entrydate columns in treatmententry and bloodrequerestform get no fill at
            ' all.
            cmd = New OleDb.OleDbCommand("alter table ultrasoundreport add column entrydate text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update ultrasoundreport set entrydate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' refby is the last column added for this table; on a database that already has it,
            ' the ALTER throws and nothing in the block changes data.
            cmd = New OleDb.OleDbCommand("alter table ultrasoundreport add column refby text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update ultrasoundreport set refby='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds the testnameparameter table: a numeric ascno from CREATE TABLE, a numeric testid, the
    ''' text columns parametername, p1 through p11, parametername1 and parametername2, all added
    ''' through the same add-then-fill pattern.
    ''' </summary>
    Public Sub testnamepathoparameter()
        Try
            cmd = New OleDb.OleDbCommand("create table testnameparameter (ascno number);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameparameter set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' testid is a number column, like ascno above it, while every column added after it in
            ' this method is text(255).
            cmd = New OleDb.OleDbCommand("alter table testnameparameter add column testid number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameparameter set testid='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameter add column parametername text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameparameter set parametername='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' parametername was already added by the previous block, so on that same run this
            ' ALTER throws and its UPDATE is skipped. The '0' fill for parametername therefore
            ' happens at most once.
            cmd = New OleDb.OleDbCommand("alter table testnameparameter add column parametername text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameparameter set parametername='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' p1 through p11 are eleven separate blocks of the same shape. Adding another column
            ' means adding another block of this form, so a failure in it stays isolated from the
            ' others.
            cmd = New OleDb.OleDbCommand("alter table testnameparameter add column p1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameparameter set p1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameter add column p2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameparameter set p2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameter add column p3 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameparameter set p3='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameter add column p4 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameparameter set p4='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameter add column p5 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameparameter set p5='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameter add column p6 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameparameter set p6='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameter add column p7 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameparameter set p7='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameter add column p8 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameparameter set p8='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameter add column p9 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameparameter set p9='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameter add column p10 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameparameter set p10='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameter add column p11 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameparameter set p11='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' parametername1 and parametername2 are distinct columns from parametername and each
            ' gets its own one-time '0' fill.
            cmd = New OleDb.OleDbCommand("alter table testnameparameter add column parametername1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameparameter set parametername1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameparameter add column parametername2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameparameter set parametername2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' parametername exists by this point, either from the earlier block in this run or
            ' from a previous run. The ALTER throws, the UPDATE does not run, and the method ends
            ' without touching existing parametername values.
            cmd = New OleDb.OleDbCommand("alter table testnameparameter add column parametername text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameparameter set parametername='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
