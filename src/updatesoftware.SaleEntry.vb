' Brings the saleentry table of the database behind cnt up to the layout the sale entry code
' expects, by creating the table and then adding each column it lacks. saleentrysetup is a chain
' of independent Try blocks run in a fixed order. Each block issues its DDL through the shared cmd
' field and, only when that succeeds, fills the new column with '0' for rows already present. A
' failure in one block, such as adding a column that already exists, is swallowed and the next
' block still runs, so the routine can be called again and again on an old or an up-to-date
' database. It relies on cnt already being open, and it overwrites cmd and closes reader, both
' fields of the form.
Partial Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Call with cnt open: on an unopened connection ExecuteNonQuery throws, every Catch swallows
    ''' it, and the routine returns having changed nothing, with no sign to the caller. It returns
    ''' no result and reports no outcome, so the only way to learn which columns were added is to
    ''' inspect the table afterwards.
    ''' </summary>
    Sub saleentrysetup()
        Try
            ' Creating the table has to come first, because every later block alters saleentry and
            ' would fail without it. When the table already exists this statement raises and the
            ' Catch skips the update below, leaving existing entry numbers untouched.
            cmd = New OleDb.OleDbCommand("create table saleentry (entryno number);", cnt) 'OK
            cmd.ExecuteNonQuery()
            ' On a table that was just created there are no rows yet, so this update changes
            ' nothing.
            cmd = New OleDb.OleDbCommand("update saleentry set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        '******************************************
        Try
            ' Covers a saleentry table that exists but lacks entryno. After the create above
            ' succeeds the column is already there, so this alter raises and the block is skipped;
            ' at most one of the first two blocks adds entryno on any run.
            cmd = New OleDb.OleDbCommand("alter table saleentry add column entryno number", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            ' The shared reader is closed only when both the alter and the backfill succeed; if
            ' either raises, control jumps to the Catch and this line is not reached, so reader
            ' stays as it was. Any error from the Close itself lands in the same empty Catch.
            reader.Close()
        Catch ex As Exception

        End Try
        '*********************************************
        Try
            ' Pattern used by every block from here on, with a worked case: a saleentry table
            ' holding 5 rows and no invno column gets invno added, then all 5 rows set to '0'. On
            ' the next call the alter raises because invno exists, so the update is skipped and
            ' invoice numbers entered since then are not reset to '0'.
            cmd = New OleDb.OleDbCommand("alter table saleentry add column invno text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            ' This backfill is guarded only by the success of the alter in the same Try, not by
            ' any check of the data, so it runs exactly once per column.
            cmd = New OleDb.OleDbCommand("update saleentry set invno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '****************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column invseries text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set invseries='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '**********************************************
        Try
            ' invdate is the only datetime column, yet its backfill passes the same quoted '0' as
            ' the text columns. Whatever the engine does with that value, the alter above has
            ' already added the column, so later runs raise on the alter and never repeat the
            ' backfill.
            cmd = New OleDb.OleDbCommand("alter table saleentry add column invdate datetime", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set invdate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column invtime text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set invtime='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '*************************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column accountname text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '*************************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column address1 text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set address1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '*************************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column address2 text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set address2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '*************************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column mobileno text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set mobileno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '*********************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column drname text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set drname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '************************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column invnotes text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set invnotes='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '******************************************************
        Try
            ' From totalamt on, the amount columns such as discount, tax, freight, rounding, net
            ' and received are number columns, while their backfill still passes the quoted string
            ' '0' as the text columns do.
            cmd = New OleDb.OleDbCommand("alter table saleentry add column totalamt number", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set totalamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '******************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column totaldis number", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '*******************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column totaltax number", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set totaltax='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '*********************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column adjamt number", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set adjamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '*****************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column frieghtamt number", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set frieghtamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '********************************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column cashdisper number", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set cashdisper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '********************************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column cashdisamt number", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set cashdisamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '********************************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column roundedamt number", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set roundedamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '********************************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column netamt number", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '********************************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column receiveamt number", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set receiveamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '***********************************************************
        Try
            ' invmode and the text columns after it are text(255). The '0' backfill means rows
            ' saved before a column existed read back the string 0 in it rather than null.
            cmd = New OleDb.OleDbCommand("alter table saleentry add column invmode text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set invmode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '*******************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column transportname text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set transportname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '*********************************************************
        Try
            ' Of the two vehicalname blocks, only the one that runs first on a table without the
            ' column can add it.
            cmd = New OleDb.OleDbCommand("alter table saleentry add column vehicalname text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set vehicalname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '*********************************************************
        Try
            ' Second vehicalname block: once the previous block or an earlier run has added the
            ' column, this alter raises and the Catch skips the update, so existing vehicle names
            ' are not reset to '0' a second time.
            cmd = New OleDb.OleDbCommand("alter table saleentry add column vehicalname text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set vehicalname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '********************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column ewaybillno text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set ewaybillno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '************************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column personname text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set personname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '**********************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column orderno text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set orderno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '*********************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column cnnoon text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set cnnoon='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '****************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column entrytype text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set entrytype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '**********************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column challanno text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set challanno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '********************************************************
        Try
            ' previesnetamt is declared text(255) while netamt above is a number column, so the
            ' two are stored in different types.
            cmd = New OleDb.OleDbCommand("alter table saleentry add column previesnetamt text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set previesnetamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '*****************************************************
        Try
            ' regno and regbillno are number columns, unlike invno and orderno, which are text.
            cmd = New OleDb.OleDbCommand("alter table saleentry add column regno number", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set regno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '****************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column regbillno number", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set regbillno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '***********************************************************
        Try
            ' Old rows get '0' in username like every other text column, so in those rows it names
            ' no real user.
            cmd = New OleDb.OleDbCommand("alter table saleentry add column username text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set username='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '*******************************************************
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentry add column agegender text(255)", cnt) 'OK
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentry set agegender='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        '*****************************************************
        ' The van loading report lists and picks the bills by series.
        Try
            ' Unlike every block above, adding series has no backfill, so rows that existed before
            ' the column was added keep null in it, not '0', and reader is left as it is. On a
            ' repeat run this alter raises because the column exists, and the Catch ends the
            ' routine.
            cmd = New OleDb.OleDbCommand("alter table saleentry add column series text(255)", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
    End Sub

End Class
