' Brings the debitnoteentry table up to the layout the program expects through OLE DB, creating
' the table if it is absent and adding each missing column. The single method runs a fixed series
' of independent Try blocks over the class's shared cmd command and cnt connection. Each block
' issues one DDL statement and then an UPDATE that seeds the new column. Every failure is caught
' and discarded, so a column that already exists makes its block do nothing while the next block
' still runs. The method can therefore be called repeatedly against both new and older database
' files.
Imports System.Data.OleDb
Imports System.Security.Cryptography
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Needs cnt to be an open connection before the call. ExecuteNonQuery throws otherwise, and
    ''' because every block catches silently, the method would then return having changed nothing
    ''' and reported nothing. It returns no status, so callers cannot learn which columns were
    ''' added.
    ''' </summary>
    Public Sub debitnoteentrysetup()
        Try
            ' Creates the table with only entryno; all other columns come from the ALTER blocks
            ' below, so a new table and an older one that lacks columns go through the same path.
            ' If the table already exists this statement throws and the catch skips the UPDATE
            ' below.
            cmd = New OleDbCommand("create table debitnoteentry (entryno number);", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            ' Runs only straight after a successful create, when the table has no rows, so it
            ' updates nothing and rowaffp is 0 in that case.
            cmd = New OleDbCommand("update debitnoteentry set entryno='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        ' Covers a table that exists without entryno. When the create above succeeded the column
        ' is already there, so this ALTER throws and the reset below is skipped.
        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column entryno number", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            ' No WHERE clause, so every row gets '0'. Because it sits after the ALTER in the same
            ' Try, it runs only in the call that added the column, so values saved later are never
            ' overwritten by a rerun.
            cmd = New OleDbCommand("update debitnoteentry set entryno='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            ' Runs after both commands, so any exception it raises is caught only once the column
            ' and its placeholder values have already been written.
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' Each block from here on follows the same order: add one column, then give all
            ' existing rows the placeholder '0' so they do not keep Null in it. To add another
            ' column, append a block of the same shape; the blocks do not depend on each other,
            ' only on the table existing.
            cmd = New OleDbCommand("alter table debitnoteentry add column invno text(255)", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            ' For text(255) columns the placeholder is stored as the one-character text 0.
            cmd = New OleDbCommand("update debitnoteentry set invno='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column invseries text(255)", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set invseries='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' invdate is a datetime column but receives the same quoted '0' as the text columns,
            ' and turning that literal into a date is left to the database engine. If the engine
            ' rejects it, the UPDATE throws after the ALTER has succeeded. The column is then
            ' added with existing rows unfilled, and later runs never retry because their ALTER
            ' fails first.
            cmd = New OleDbCommand("alter table debitnoteentry add column invdate datetime", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set invdate='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' The time is kept in its own text column rather than inside invdate.
            cmd = New OleDbCommand("alter table debitnoteentry add column invtime text(255)", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set invtime='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column accountname text(255)", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set accountname='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column address1 text(255)", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set address1='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column address2 text(255)", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set address2='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' mobileno is text, so leading zeros and symbols such as a plus sign are kept as
            ' entered.
            cmd = New OleDbCommand("alter table debitnoteentry add column mobileno text(255)", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set mobileno='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column drname text(255)", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set drname='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column invnotes text(255)", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set invnotes='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' From totalamt through receiveamt the columns are numeric, yet the UPDATEs still send
            ' the quoted '0'. Any conversion to the number 0 is done by the database engine, and a
            ' rejection is swallowed in the same way as for invdate.
            cmd = New OleDbCommand("alter table debitnoteentry add column totalamt number", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set totalamt='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column totaldis number", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set totaldis='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column totaltax number", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set totaltax='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column adjamt number", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set adjamt='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' The column is created as frieghtamt, and any query elsewhere must use that exact
            ' name. Renaming it here alone would add a second column on existing databases while
            ' the old one and its data remain.
            cmd = New OleDbCommand("alter table debitnoteentry add column frieghtamt number", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set frieghtamt='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column cashdisper number", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set cashdisper='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column cashdisamt number", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set cashdisamt='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column roundedamt number", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set roundedamt='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column netamt number", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set netamt='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column receiveamt number", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set receiveamt='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column invmode text(255)", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set invmode='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column transportname text(255)", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set transportname='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' Adds the column under the name vehicalname, which other queries must match exactly,
            ' as with frieghtamt.
            cmd = New OleDbCommand("alter table debitnoteentry add column vehicalname text(255)", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set vehicalname='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' If the block above left the column in place, this ALTER throws on the duplicate name
            ' and its UPDATE is skipped, so this block changes nothing.
            cmd = New OleDbCommand("alter table debitnoteentry add column vehicalname text(255)", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set vehicalname='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column ewaybillno text(255)", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set ewaybillno='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column personname text(255)", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set personname='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column orderno text(255)", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set orderno='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column cnnoon text(255)", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set cnnoon='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column entrytype text(255)", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set entrytype='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table debitnoteentry add column challanno text(255)", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set challanno='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' previesnetamt is declared as text(255), unlike the numeric netamt above, so the '0'
            ' placeholder and any later values in it are stored as text.
            cmd = New OleDbCommand("alter table debitnoteentry add column previesnetamt text(255)", cnt)
            Dim rowaff As Integer = cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update debitnoteentry set previesnetamt='0'", cnt)
            Dim rowaffp As Integer = cmd.ExecuteNonQuery()

            ' This is the last block; the method then returns normally whatever each block did.
            ' Because failures leave no trace, the only way to check whether a column exists is to
            ' inspect the table itself.
            reader.Close()
        Catch ex As Exception

        End Try

    End Sub

End Class
