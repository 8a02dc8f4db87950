' Brings the quatationentry table up to date through the shared connection cnt: it creates the
' table if it is absent, then adds each later column one by one. A fixed series of independent Try
' blocks does the work. Each block runs an ALTER TABLE and, only if that succeeds, an unfiltered
' UPDATE that writes '0' into the new column for every existing row, then closes the shared
' reader. Every block overwrites the shared cmd field, and cnt must already be open.
' ExecuteNonQuery on a closed connection throws, and every block would swallow that alike, leaving
' the table unchanged.
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Brings the quatationentry table up to the current schema. Each step has its own Try so one
    ''' failing step never stops the ones after it. Every exception is swallowed, not just "already
    ''' exists", so the caller can't tell whether any column was actually added.
    ''' </summary>
    Sub quatationentryupdate()
        ' The create runs before any alter so that a new database gets the table first. Every
        ' later alter needs the table to exist; without it, each one would throw and be skipped,
        ' and the method would still return normally.
        Try
            ' Throws when the table already exists. The Catch then skips the update below, so
            ' existing rows are left as they are.
            cmd = New OleDb.OleDbCommand("create table quatationentry (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            ' Runs only when the table was just created, so it has no rows yet and this update
            ' changes nothing.
            cmd = New OleDb.OleDbCommand("update quatationentry set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        ' A table created just above already has entryno, so this alter fails and the block is
        ' skipped. It only matters for an existing table that lacks the column.
        Try
            ' When this succeeds, the unfiltered update fills every row's new column, since until
            ' now that column held nothing for any row.
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column entryno number", cnt)
            ' The alter and the update are separate statements with no transaction around them. If
            ' the alter commits and the update then throws, the column stays with empty values. On
            ' the next run the alter fails because the column exists, so that update is never
            ' tried again.
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            ' Nothing in this method opens reader. Its Close runs only after both commands have
            ' succeeded, so any exception it raises is swallowed after the column was already
            ' added and filled, and cannot undo them.
            reader.Close()
        Catch ex As Exception

        End Try
        ' Every block below keeps the same shape. The update sits after the alter inside the same
        ' Try, so it runs only when the column was really added. Moving the update out of the Try
        ' would reset stored values on every run.
        Try
            ' On rerun the alter throws because the column exists. The Catch skips the update, so
            ' earlier invoice numbers are kept.
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column invno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set invno='0'", cnt)
            ' For example, a table holding 40 older quotations gets invno = 0 in all 40 rows on
            ' the run that adds the column. Rows inserted after that run are never touched by this
            ' method.
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        ' invseries is a text column, so the '0' written below is kept as a one-character string.
        ' In the number columns further down, the same literal goes into a numeric column instead.
        Try
            ' A text(255) column holds at most 255 characters. Longer values are rejected when a
            ' row is written.
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column invseries text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set invseries='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' As in every block, the fill depends on the engine accepting the literal '0' for this
            ' column's type. If it does not, the Catch leaves invdate added but unfilled, and
            ' later runs will not retry the fill.
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column invdate datetime", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set invdate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' invtime is text(255), not datetime, so the database does not check the format of
            ' whatever time string is stored in it.
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column invtime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set invtime='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The steps from accountname through invnotes each add a text(255) column and fill old
            ' rows with '0'. Reading these fields for an old quotation therefore returns the
            ' string '0', not Null.
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column address1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set address1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column address2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set address2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column mobileno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set mobileno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column drname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set drname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column invnotes text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set invnotes='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        ' Amount columns added here and below are numeric. The update fills existing rows with
        ' zero, so sums over old quotations do not meet empty values.
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column totalamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set totalamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column totaldis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column totaltax number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set totaltax='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' adjamt is a plain number column with no constraint on its sign. Old rows start at 0,
            ' and nothing in the schema stops a later write from storing a negative adjustment.
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column adjamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set adjamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The engine matches column names by their text, so every query that reads this column
            ' must use the spelling frieghtamt exactly as written in the alter.
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column frieghtamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set frieghtamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' cashdisper and cashdisamt are two unrelated number columns as far as the schema
            ' goes. This method stores no link between them, so keeping one consistent with the
            ' other is left to the code that writes rows.
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column cashdisper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set cashdisper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column cashdisamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set cashdisamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column roundedamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set roundedamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column netamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' receiveamt is added like the other amounts. Old rows start at 0 here regardless of
            ' what netamt holds for them, since each column is filled only by its own update.
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column receiveamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set receiveamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' invmode switches back to a text column. The choice between number and text(255) is
            ' made in each block's own alter text, so a new column's type depends only on what its
            ' block says.
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column invmode text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set invmode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column transportname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set transportname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column vehicalname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set vehicalname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column vehicalname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set vehicalname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        ' A new column goes in a new Try block of this same shape, appended at the end. The blocks
        ' don't depend on each other, so their order only sets the column order in the table.
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column ewaybillno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set ewaybillno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column personname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set personname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' orderno, cnnoon and challanno are text(255), so numbers stored in them compare as
            ' strings. For example, '10' sorts before '9' in an ORDER BY on one of these columns.
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column orderno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set orderno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column cnnoon text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set cnnoon='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Old rows get entrytype '0', so a query that filters on any other entry type value
            ' leaves all of those rows out.
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column entrytype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set entrytype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column challanno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set challanno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' previesnetamt is text(255), unlike the number amount columns above. Its '0' is
            ' therefore stored as a string, and arithmetic on this column needs a conversion
            ' first.
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column previesnetamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set previesnetamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column roadpermitno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set roadpermitno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column dispatchdocno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set dispatchdocno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column dispatchthrough text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set dispatchthrough='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column destination text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set destination='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column termsofdelivery text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set termsofdelivery='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' otherreceiveamt and cashreceiveamt are numbers, while otherrectype between them is
            ' text. Each block sets its own type, so their order in the method does not tie the
            ' three columns together.
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column otherreceiveamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set otherreceiveamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column otherrectype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set otherrectype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column cashreceiveamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update quatationentry set cashreceiveamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        ' This is the last step. When it fails, the method still returns normally, like every
        ' other step.
        Try
            cmd = New OleDb.OleDbCommand("alter table quatationentry add column gstinself text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' When this update succeeds, every existing row holds the string '0' in gstinself
            ' until a later write replaces it. On a rerun the alter above throws first, so this
            ' line does not run again.
            cmd = New OleDb.OleDbCommand("update quatationentry set gstinself='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
