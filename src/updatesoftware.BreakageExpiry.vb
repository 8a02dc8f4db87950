' Brings the breakageexpiryentry table up to the expected schema by creating it and then adding
' one column per Try block, all through the shared cmd field on the shared cnt connection. cnt
' must be open before breakageexpsetup runs; otherwise every command throws, each exception is
' swallowed, and nothing changes. A failed CREATE or ALTER skips the UPDATE in its block, so
' running the method again leaves existing tables and column values as they are and fills only
' columns it has just added.
Imports System.Data.OleDb

Partial Public Class updatesoftware
    Inherits Form

    Public Sub breakageexpsetup()
        ' Each Try covers one schema step, so a step that fails, for example because the table or
        ' column already exists, does not stop the steps after it.
        Try
            ' The table starts with productnamebr only, and every other column is added below, so
            ' the same path serves a new database and one whose table lacks some columns.
            cmd = New OleDbCommand("create table breakageexpiryentry (productnamebr text(255));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update breakageexpiryentry set productnamebr='0'", cnt)
            cmd.ExecuteNonQuery()

        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table breakageexpiryentry add column batchbr text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' Runs only when the ALTER just above succeeded, so rows already in the table get '0'
            ' in the new column instead of Null, while values from earlier runs are not
            ' overwritten.
            cmd = New OleDbCommand("update breakageexpiryentry set batchbr='0'", cnt)
            cmd.ExecuteNonQuery()
            ' reader is a shared field not used by these commands; it is closed after both
            ' statements have run, and any exception from the close is caught here like a schema
            ' error.
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table breakageexpiryentry add column mrpbr decimal", cnt)
            cmd.ExecuteNonQuery()
            ' The string '0' is written into a decimal column, and the database converts it.
            cmd = New OleDbCommand("update breakageexpiryentry set mrpbr='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table breakageexpiryentry add column ratebr decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update breakageexpiryentry set ratebr='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try

            cmd = New OleDbCommand("alter table breakageexpiryentry add column qtybr decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update breakageexpiryentry set qtybr='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table breakageexpiryentry add column freebr decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update breakageexpiryentry set freebr='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table breakageexpiryentry add column amountbr decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update breakageexpiryentry set amountbr='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' expbr gets no default, so rows already present keep Null in it; datebr below is
            ' handled the same way.
            cmd = New OleDbCommand("alter table breakageexpiryentry add column expbr datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table breakageexpiryentry add column godownbr text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update breakageexpiryentry set godownbr='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try

            cmd = New OleDbCommand("alter table breakageexpiryentry add column serialbr decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update breakageexpiryentry set serialbr='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table breakageexpiryentry add column procode decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update breakageexpiryentry set procode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try
            cmd = New OleDbCommand("alter table breakageexpiryentry add column datebr datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table breakageexpiryentry add column valueon text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update breakageexpiryentry set valueon='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table breakageexpiryentry add column brexp text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update breakageexpiryentry set brexp='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            ' datefrom and dateto are text columns, so their '0' default is stored as a string,
            ' not a date.
            cmd = New OleDbCommand("alter table breakageexpiryentry add column datefrom text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update breakageexpiryentry set datefrom='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table breakageexpiryentry add column dateto text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update breakageexpiryentry set dateto='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            ' A further column needs its own Try block like this one, so that its failure cannot
            ' skip the steps after it.
            cmd = New OleDbCommand("alter table breakageexpiryentry add column totalloose decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update breakageexpiryentry set totalloose='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

    End Sub
End Class
