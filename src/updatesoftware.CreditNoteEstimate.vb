' Brings the creditnoteentryest table of the connected database up to a fixed set of columns,
' adding whichever ones are missing. creditnoteentrysetupest first tries to create the table with
' a single entryno column. It then runs one guarded step per column: an ALTER TABLE that adds the
' column, followed by an UPDATE that writes '0' into it on the rows already present. Every step
' reuses the shared cmd field and the connection cnt, which must already be open, and runs in
' order on that connection. Each step swallows its own exception, so a failure in one never stops
' the ones after it and the routine can be run again on any database.
Partial Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Can run on every start. On a database that already has every column, each ALTER raises, each
    ''' Catch absorbs it, and no data changes. It returns nothing and reports no error, so a caller
    ''' cannot tell which columns were added or whether cnt was even usable.
    ''' </summary>
    Sub creditnoteentrysetupest()
        Try
            ' On a new database this creates the table with entryno as its only column. If the
            ' table already exists, the CREATE raises and control jumps to the Catch, skipping the
            ' UPDATE below.
            cmd = New OleDb.OleDbCommand("create table creditnoteentryest (entryno number);", cnt)
            cmd.ExecuteNonQuery()

            ' Right after a successful CREATE the table has no rows, so this UPDATE matches
            ' nothing at that point.
            cmd = New OleDb.OleDbCommand("update creditnoteentryest set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try


        Try
            ' entryno already exists whenever the CREATE above succeeded or an earlier run created
            ' the table. This ALTER then raises and the block is left through its Catch.
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column entryno number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' text(255) declares a text column limited to 255 characters, the size used for every
            ' text column added in this routine.
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column invno text(255)", cnt)
            cmd.ExecuteNonQuery()

            ' Every block from here on has the same shape. The UPDATE runs only when the ALTER
            ' before it succeeded, because an exception on the ALTER jumps straight to the Catch.
            ' A column that is already present therefore never has its stored values overwritten.
            ' Only a column added during this call gets '0' written into every existing row.
            cmd = New OleDb.OleDbCommand("update creditnoteentryest set invno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column invseries text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set invseries='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' invdate is the only datetime column, yet it is filled with the same quoted literal
            ' '0' as the others. Whether this UPDATE succeeds depends on how the provider converts
            ' that literal. If it raises, the column stays added because the ALTER has already
            ' run, and the rows are left as the ALTER left them.
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column invdate datetime", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set invdate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The invoice time is kept in its own text column, separate from the datetime invdate
            ' above.
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column invtime text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set invtime='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column address1 text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set address1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column address2 text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set address2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column mobileno text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set mobileno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column drname text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set drname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column invnotes text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set invnotes='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Numeric columns are also set with a quoted '0' rather than a bare 0, which leaves
            ' the conversion from string to number to the database.
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column totalamt number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set totalamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column totaldis number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column totaltax number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set totaltax='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Each amount column gets its own Try block. If one ALTER fails, for example because
            ' the column exists, the later amount columns are still attempted.
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column adjamt number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set adjamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column frieghtamt number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set frieghtamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column cashdisper number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set cashdisper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column cashdisamt number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set cashdisamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column roundedamt number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set roundedamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Example for a table with 3 existing rows and no netamt column: the ALTER adds netamt
            ' and the UPDATE sets it to 0 on all 3 rows. On the next run, the ALTER raises and
            ' those values stay as they are.
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column netamt number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column receiveamt number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set receiveamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column invmode text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set invmode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column transportname text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set transportname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column vehicalname text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set vehicalname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' This step repeats the vehicalname column from the block above. By the time it runs,
            ' that block has added the column or found it present. This ALTER then raises and the
            ' block ends in its Catch without changing data.
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column vehicalname text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set vehicalname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The remaining text columns follow the same add-then-fill rule. Rows saved before a
            ' column existed read back '0' in it, not an empty value.
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column ewaybillno text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set ewaybillno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column personname text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set personname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column orderno text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set orderno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column cnnoon text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set cnnoon='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Code that reads entrytype on older rows sees the string '0' written here, so it has
            ' to treat '0' as the value of rows stored before this column was added.
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column entrytype text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set entrytype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column challanno text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set challanno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' previesnetamt is declared as text, unlike netamt and the other amount columns.
            ' Reading it gives a string that has to be converted before any arithmetic.
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column previesnetamt text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set previesnetamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' regbillno is the last column added. Another column would need its own Try block of
            ' this shape after this one, so that its failure stays isolated and does not skip the
            ' other steps.
            cmd = New OleDb.OleDbCommand("alter table creditnoteentryest add column regbillno number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update creditnoteentryest set regbillno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub

End Class
