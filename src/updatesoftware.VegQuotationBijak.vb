' Brings three database tables up to a fixed column layout by running DDL through the shared
' command field cmd over the connection cnt, which must already be open. Each public sub first
' tries to create its table with one column. It then adds each further column in its own Try
' block, followed by an update that fills that column with a default on all existing rows. Every
' error is swallowed per block, so an existing table or column makes only that step fail quietly
' and the sub moves on. The three subs do not depend on each other and can be rerun against a
' database at any stage of the layout.
Partial Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up quagreenvegdetails as a per-line table: text columns for product, batch and identity
    ''' fields, and decimal columns for quantities, rates and amounts. On a database that already
    ''' has every column, each block raises and catches one exception, and no data changes.
    ''' </summary>
    Public Sub quabillvegtabledetails()

        ' The create must run before the alters, because every alter below targets this table. If
        ' the table is missing and cannot be made, each alter throws and is swallowed, so nothing
        ' is added. If the table already exists, the create throws and the update below is
        ' skipped.
        Try
            ' text(225) sets the column's maximum length, and every text column in this class uses
            ' the same width.
            cmd = New OleDb.OleDbCommand("create table quagreenvegdetails (productname text(225));", cnt)
            cmd.ExecuteNonQuery()

            ' A table that was just created has no rows, so this update affects zero rows.
            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set productname='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' Alter-then-update is the pattern for every column below. If the column already
            ' exists, the alter throws and control jumps to the Catch before the update runs, so
            ' values already stored in that column are never reset on a rerun. Example: a table
            ' with 3 rows and no batchno column gets the column, empty in all 3 rows, and the
            ' update then writes '0' into each of them.
            cmd = New OleDb.OleDbCommand("alter table quagreenvegdetails add column batchno text(225)", cnt)
            cmd.ExecuteNonQuery()

            ' The update has no WHERE clause and so writes every row. It only runs straight after
            ' the column was added, so it can only overwrite the empty values the alter just
            ' created.
            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set batchno='0'", cnt)
            cmd.ExecuteNonQuery()

            ' reader is a class-level field shared with other code. Closing it is the last
            ' statement in the block, so if it throws (for instance when reader is Nothing), the
            ' Catch absorbs the error and the column and backfill already done are kept.
            reader.Close()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenvegdetails add column trademark text(225)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set trademark='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenvegdetails add column carry text(225)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set carry='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            ' The columns from here on are decimal, but the backfill still passes the text literal
            ' '0', which the provider must convert. If that conversion fails, only the update is
            ' lost: the column stays because the alter already ran. A later run will not retry the
            ' backfill, because the alter then throws first.
            cmd = New OleDb.OleDbCommand("alter table quagreenvegdetails add column qty decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set qty='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenvegdetails add column weight decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set weight='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenvegdetails add column salerate decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set salerate='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenvegdetails add column charge decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set charge='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenvegdetails add column amount decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set amount='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenvegdetails add column labouramt decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set labouramt='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenvegdetails add column totalamtmid decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set totalamtmid='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenvegdetails add column disamt decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set disamt='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenvegdetails add column onamt decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set onamt='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenvegdetails add column taxamt decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set taxamt='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenvegdetails add column netrate decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set netrate='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenvegdetails add column netamt decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set netamt='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            ' entryno is decimal in this table and in bijakentrydetail, but number in purgreenveg.
            cmd = New OleDb.OleDbCommand("alter table quagreenvegdetails add column entryno decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set entryno='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try



        Try
            ' entrydate is stored as text here, so the '0' default is just a string. purgreenveg
            ' and bijakentrydetail use date and datetime columns of the same name instead.
            cmd = New OleDb.OleDbCommand("alter table quagreenvegdetails add column entrydate text(225)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set entrydate='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenvegdetails add column accountname text(225)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set accountname='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenvegdetails add column username text(225)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set username='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table quagreenvegdetails add column vanno text(225)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update quagreenvegdetails set vanno='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets up purgreenveg as a per-entry table with party, transport, user and total fields. It
    ''' follows the same create-then-alter sequence as the sub above, and nothing in it depends on
    ''' that sub having run.
    ''' </summary>
    Public Sub purchasevegsetup()

        Try

            ' Unlike the other two tables, this one is created around a numeric entryno column
            ' rather than a text product column.
            cmd = New OleDb.OleDbCommand("create table purgreenveg (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update purgreenveg set entryno='0'", cnt)
            cmd.ExecuteNonQuery()


        Catch ex As Exception

        End Try
        Try

            cmd = New OleDb.OleDbCommand("alter table purgreenveg add column entrydate date", cnt)
            cmd.ExecuteNonQuery()
            ' If '0' cannot be stored in the date column, this update throws. entrydate then stays
            ' in the table with empty values, and later runs never backfill it because the alter
            ' fails first.
            cmd = New OleDb.OleDbCommand("update purgreenveg set entrydate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table purgreenveg add column accountname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update purgreenveg set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table purgreenveg add column mobileno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update purgreenveg set mobileno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table purgreenveg add column address1 text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update purgreenveg set address1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table purgreenveg add column invno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update purgreenveg set invno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table purgreenveg add column vanno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update purgreenveg set vanno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table purgreenveg add column transportname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update purgreenveg set transportname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table purgreenveg add column mode text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update purgreenveg set mode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table purgreenveg add column person text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update purgreenveg set person='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' The four totals (amount, discount, tax and net) are number columns. Each is
            ' backfilled through the same '0' literal only when it is first added.
            cmd = New OleDb.OleDbCommand("alter table purgreenveg add column totalamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update purgreenveg set totalamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table purgreenveg add column totaldisamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update purgreenveg set totaldisamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table purgreenveg add column totaltaxamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update purgreenveg set totaltaxamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try
            cmd = New OleDb.OleDbCommand("alter table purgreenveg add column totalnetamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update purgreenveg set totalnetamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table purgreenveg add column username text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update purgreenveg set username='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try
            ' Each column block is independent, so their order matters only in that all of them
            ' must follow the create.
            cmd = New OleDb.OleDbCommand("alter table purgreenveg add column entrytype text(225)", cnt)
            cmd.ExecuteNonQuery()
            ' Unlike every other backfill, this one writes 'PUR-VEG' instead of '0', so rows that
            ' existed before the column was added are tagged with that entry type. Rows inserted
            ' later get whatever value the inserting code supplies.
            cmd = New OleDb.OleDbCommand("update purgreenveg set entrytype='PUR-VEG'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Sets up bijakentrydetail as another per-line table, with product, quantity, weight, rate,
    ''' total, batch, entry and vehicle fields. As in the other subs, the create succeeds only on
    ''' the first run, and every later run goes straight to the catch for each block.
    ''' </summary>
    Public Sub bijakentrydetail()
        Try
            cmd = New OleDb.OleDbCommand("create table bijakentrydetail (productname text(225));", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update bijakentrydetail set productname='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' shortqty and mainqty are two separate decimal quantities. Both start at 0 on rows
            ' that existed before they were added.
            cmd = New OleDb.OleDbCommand("alter table bijakentrydetail add column shortqty decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update bijakentrydetail set shortqty='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table bijakentrydetail add column mainqty decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update bijakentrydetail set mainqty='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table bijakentrydetail add column weight decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update bijakentrydetail set weight='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table bijakentrydetail add column salerate decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update bijakentrydetail set salerate='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try
        Try
            ' totalamt here is decimal, while purgreenveg declares its totalamt as number. Code
            ' reading both tables should not assume they share a column type.
            cmd = New OleDb.OleDbCommand("alter table bijakentrydetail add column totalamt decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update bijakentrydetail set totalamt='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table bijakentrydetail add column batchno text(225)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update bijakentrydetail set batchno='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table bijakentrydetail add column entryno decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update bijakentrydetail set entryno='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            ' entrydate here is datetime, unlike the text column of the same name in
            ' quagreenvegdetails. The '0' backfill below goes through the same conversion as the
            ' date column in purgreenveg.
            cmd = New OleDb.OleDbCommand("alter table bijakentrydetail add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update bijakentrydetail set entrydate='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            cmd = New OleDb.OleDbCommand("alter table bijakentrydetail add column accountname text(225)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update bijakentrydetail set accountname='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            ' A new column should get its own Try block like this one. If two alters shared a
            ' block, an already-existing first column would throw and skip adding the second.
            cmd = New OleDb.OleDbCommand("alter table bijakentrydetail add column vanno text(225)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update bijakentrydetail set vanno='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception
        End Try

    End Sub

End Class
