' Brings a database table of test remarks up to the layout the program expects by creating the
' table and then adding each of its text columns in turn, using OLE DB commands over the shared
' connection. Each schema step sits in its own Try block whose errors are discarded, so a table or
' column that already exists makes that step fail quietly while the rest still run. A newly added
' column is then filled with '0' across existing rows, while columns that were already present
' keep their data. Running the setup again changes nothing once all columns exist, and every step
' depends on connection.cnt already being open.
Imports System.Data.OleDb
Partial Public Class updatesoftware
    Inherits Form

    ''' <summary>
    ''' Issues one CREATE TABLE and then twenty-three ALTER TABLE statements, each paired with a
    ''' back-fill UPDATE. The blocks are independent, so a failure in one, such as a duplicate
    ''' column, does not stop the later ones. Nothing is returned or reported, so a caller cannot
    ''' tell which columns were actually added.
    ''' </summary>
    Sub testremarkssetup()
        Try
            ' CREATE TABLE throws when testremarks already exists, which jumps to the empty Catch
            ' and skips the update below. On a fresh database the table starts with testidno as
            ' its only column, a numeric one.
            connection.cmd = New OleDbCommand("create table testremarks (testidno number);", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            ' This line runs only right after the table was created, so the table has no rows yet
            ' and the update changes nothing.
            connection.cmd = New OleDbCommand("update testremarks set testidno='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' If testgroup already exists, the ALTER throws and control leaves the block before
            ' the update, so stored testgroup values are never overwritten on a later run.
            connection.cmd = New OleDbCommand("alter table testremarks add column testgroup text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            ' Gives every row that existed before the column was added the text '0' instead of a
            ' null. For example, a row with testidno 5 and no testgroup ends up with testgroup
            ' '0'.
            connection.cmd = New OleDbCommand("update testremarks set testgroup='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            ' The reader Close is the last step of the block, so whatever it does, including
            ' throwing, happens only after the column has been added and filled. Any exception it
            ' raises is absorbed by the Catch.
            connection.reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' From here each numbered remark column follows the same add-then-fill pattern. The
            ' blocks run in order, so on a fresh table the columns are appended in the sequence
            ' written here.
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks1 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks1='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try

        Try
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks2 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks2='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks3 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks3='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks4 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks4='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()

        Catch ex As Exception
        End Try
        Try

            ' If this statement fails for a reason other than a duplicate column, such as a closed
            ' connection, the column is simply absent afterwards and no message is shown.
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks5 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks5='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()

        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks6 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks6='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks7 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks7='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks8 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks8='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch Ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks9 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks9='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks10 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks10='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' testparametername is added between testremarks10 and testremarks11. On a fresh table
            ' it therefore sits in that position, not before the remark columns, and any query
            ' that reads columns by position would see it there.
            connection.cmd = New OleDbCommand("alter table testremarks add column testparametername text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testparametername='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' Remark columns 11 through 21 continue the same pattern after testparametername. Each
            ' is a text column limited to 255 characters, like the earlier ones.
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks11 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks11='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks12 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks12='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks13 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks13='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks14 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks14='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' connection.cmd is replaced by a new command for every statement, so once the method
            ' returns it holds only the last command built.
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks15 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks15='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks16 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks16='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks17 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks17='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks18 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks18='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Each back-fill update touches every row in testremarks, so adding a column to a
            ' large table costs one full-table write per new column.
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks19 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks19='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks20 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks20='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' This is the last block. After it the method returns normally whether or not any of
            ' the columns were added.
            connection.cmd = New OleDbCommand("alter table testremarks add column testremarks21 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update testremarks set testremarks21='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try

    End Sub
End Class
