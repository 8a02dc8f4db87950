' Brings the purchaseentry table of the OLE DB database up to the column layout that purchase
' entries are stored in, and works on a new database as well as an older one. One routine issues a
' CREATE TABLE and then a long run of ALTER TABLE ADD COLUMN statements, all through the shared
' connection.cmd field on the connection.cnt connection, which has to be open already or every
' step throws and is skipped. Each step has its own Try with an empty Catch, so a failed step,
' usually because the table or column already exists, is dropped silently and the next one still
' runs. When a column is newly added, every existing row is filled with '0' so older records do
' not hold nulls there.
Imports System.Data.OleDb
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Safe to call on every start-up or upgrade, because each step only has an effect when its
    ''' object is missing. The blocks share one pattern: the ALTER runs first and the UPDATE second,
    ''' so the UPDATE is reached only when the ALTER succeeded. This keeps a column that already
    ''' exists from having its data overwritten with '0'. Order between blocks does not matter,
    ''' except that the table must exist before any column can be added.
    ''' </summary>
    Sub purentrysetup()
        ' Creates the table with its first column; on a database that already has purchaseentry,
        ' the CREATE throws and the whole block is skipped.
        Try
            connection.cmd = New OleDbCommand("create table purchaseentry (entryno number);", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            ' Right after CREATE TABLE the table has no rows, so this UPDATE changes nothing; it
            ' runs only in the same step that created the table.
            connection.cmd = New OleDbCommand("update purchaseentry set entryno='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        ' Covers a purchaseentry table that exists without entryno. When the table was just
        ' created above, entryno is already there, so this ALTER throws and the UPDATE below is
        ' skipped.
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column entryno number", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            ' The UPDATE has no WHERE clause, so it writes '0' into entryno on every row. That is
            ' acceptable only because the column did not exist a moment earlier.
            connection.cmd = New OleDbCommand("update purchaseentry set entryno='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            ' connection.reader is closed at the end of each block. The Close is reached only
            ' after both statements succeeded, and anything it throws falls into the same empty
            ' Catch after the schema work is already done.
            connection.reader.Close()
        Catch ex As Exception
        End Try
        ' Invoice fields. The text columns are added as text(255) and stamped with '0', not an
        ' empty string, so code reading them sees '0' on rows saved before the column existed.
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column invno text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set invno='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column invseries text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set invseries='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        ' The first datetime column.
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column invdate datetime", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            ' Setting a datetime column to the text '0' depends on how the engine converts it. If
            ' this UPDATE throws, the ALTER above has already added the column, so the column
            ' stays and its old rows are left empty.
            connection.cmd = New OleDbCommand("update purchaseentry set invdate='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column invtime text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set invtime='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        ' The account, address and contact columns follow the same add-then-fill pattern, one
        ' independent block per column.
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column accountname text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set accountname='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column address1 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set address1='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column address2 text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set address2='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column mobileno text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set mobileno='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column drname text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set drname='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column invnotes text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set invnotes='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        ' The amount columns are numeric, yet they are filled with the quoted '0'. The value is
        ' passed as text for the engine to convert, the same as in every other block.
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column totalamt number", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set totalamt='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try

        ' Each amount column gets its own Try, so one of them failing, for example because it
        ' already exists, does not stop the columns after it from being added.
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column totaldis number", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set totaldis='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column totaltax number", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set totaltax='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column adjamt number", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set adjamt='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        ' Adds frieghtamt under that exact spelling; other code has to use the same spelling to
        ' read or write the column.
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column frieghtamt number", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set frieghtamt='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column cashdisper number", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set cashdisper='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column cashdisamt number", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set cashdisamt='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        ' roundedamt, netamt and receiveamt follow the same numeric add-then-fill pattern as the
        ' amount columns before them.
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column roundedamt number", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set roundedamt='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column netamt number", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set netamt='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column receiveamt number", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set receiveamt='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        ' invmode is a text column, so its '0' default is stored as the string itself.
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column invmode text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set invmode='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column transportname text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set transportname='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        ' First attempt to add vehicalname.
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column vehicalname text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set vehicalname='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        ' This block adds the same vehicalname column again. When the block before it succeeded,
        ' or the column already existed, this ALTER throws and the UPDATE is skipped, so existing
        ' values are kept. It only does work if the first attempt failed for a reason that has
        ' since cleared.
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column vehicalname text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set vehicalname='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        ' The shipment and reference text columns follow, each added and stamped with '0' in its
        ' own block.
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column ewaybillno text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set ewaybillno='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column personname text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set personname='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column orderno text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set orderno='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column cnnoon text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set cnnoon='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        ' entrytype is stored as text. Rows that existed before the column was added read back as
        ' '0', not null.
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column entrytype text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set entrytype='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column challanno text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set challanno='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        ' previesnetamt is declared as text(255), not number, so any arithmetic on it has to
        ' convert the value after reading it.
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column previesnetamt text(255)", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set previesnetamt='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        ' The first decimal column. From here to the end the new amount columns use decimal, not
        ' number, while the same add-then-fill pattern still applies.
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column taxamtmanualentry decimal", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set taxamtmanualentry='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        ' A second datetime column, treated like invdate. If the '0' UPDATE throws, the new column
        ' is kept and its existing rows stay empty.
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column entrydate datetime", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set entrydate='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        ' invoiceamt, amountcaltcs, tcsper and tcsamt are the last decimal columns. Each is
        ' independent, so the order they are added in does not affect the result.
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column invoiceamt decimal", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set invoiceamt='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column amountcaltcs decimal", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set amountcaltcs='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column tcsper decimal", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set tcsper='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
        ' Last step. Because its Catch is empty as well, the routine returns normally whether or
        ' not any of the steps succeeded, and it gives the caller no signal about which columns
        ' were added.
        Try
            connection.cmd = New OleDbCommand("alter table purchaseentry add column tcsamt decimal", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.cmd = New OleDbCommand("update purchaseentry set tcsamt='0'", connection.cnt)
            connection.cmd.ExecuteNonQuery()
            connection.reader.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
