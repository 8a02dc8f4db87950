' Brings the saleentryest table in the OleDb database reached through cnt up to the set of columns
' listed below, whether the table is missing, older or already complete. saleentryestimatesetup
' first tries to create the table, then for each column tries an ALTER TABLE ADD COLUMN followed
' by an UPDATE that writes '0' into that column for every existing row. Each step sits in its own
' Try with an empty Catch, so a step that raises, such as when the table or column is already
' present, is silently skipped and the next one still runs. Because the fill follows the alter in
' the same Try, rows are filled only when their column is newly added. The method relies on the
' shared fields cmd, cnt and reader, and cnt must be open before the call.
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every column is handled by the same two-statement pattern, and the blocks are independent,
    ''' so one failing never stops the ones after it. cmd is replaced by each block and afterwards
    ''' holds the last command built. A new column is added by appending another Try with its alter
    ''' and its '0' fill in that same order.
    ''' </summary>
    Sub saleentryestimatesetup()
        Try
            ' Raises when saleentryest already exists, which jumps to the catch and skips the
            ' update below; on a fresh database it creates the table with entryno as its only
            ' column.
            cmd = New OleDb.OleDbCommand("create table saleentryest (entryno number);", cnt)
            cmd.ExecuteNonQuery()

            ' There is no WHERE clause, so this would touch every row; on a table just created
            ' there are no rows and nothing changes.
            cmd = New OleDb.OleDbCommand("update saleentryest set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' After the create above, entryno is already present, so this alter raises unless the
            ' table existed beforehand without that column; only then is the fill below reached.
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column entryno number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update saleentryest set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            ' The update has already run by the time this line is reached, and any exception here
            ' falls into the same empty catch, so the new column and its values stay in place.
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' Text columns are declared text(255) and numeric ones number; the type chosen here is
            ' what the '0' fill and any later insert into this column must fit.
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column invno text(255)", cnt)
            cmd.ExecuteNonQuery()

            ' Reached only if the alter above succeeded, so '0' goes only into rows that had no
            ' such column before. For example, an older table with 5 rows and no invno column ends
            ' with all 5 rows holding invno '0'. A column that already existed keeps its data,
            ' because its alter raises first and this line is skipped.
            cmd = New OleDb.OleDbCommand("update saleentryest set invno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        ' Same pattern for invseries; the order of the blocks does not matter for the result,
        ' since no block reads what another one wrote.
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column invseries text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update saleentryest set invseries='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' The only datetime column in the sequence; its fill still passes the quoted string
            ' '0', just as the text columns do.
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column invdate datetime", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update saleentryest set invdate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column invtime text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update saleentryest set invtime='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update saleentryest set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column address1 text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update saleentryest set address1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column address2 text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update saleentryest set address2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column mobileno text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDb.OleDbCommand("update saleentryest set mobileno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column drname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set drname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column invnotes text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set invnotes='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' The numeric columns from here on also receive the quoted string '0', and turning
            ' that text into a number is left to the database engine.
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column totalamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set totalamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column totaldis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column totaltax number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set totaltax='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column adjamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set adjamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' The column name frieghtamt is written exactly as it stands; any query that reads or
            ' writes it must use the same spelling.
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column frieghtamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set frieghtamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column cashdisper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set cashdisper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column cashdisamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set cashdisamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column roundedamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set roundedamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        ' netamt is a number column here, while previesnetamt further down is text, so the two
        ' hold values of different types.
        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column netamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column receiveamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set receiveamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column invmode text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set invmode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column transportname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set transportname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column vehicalname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set vehicalname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' By this point the block just above has already added vehicalname, so this alter
            ' raises and its update is skipped; on an older table that already had the column,
            ' both blocks skip.
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column vehicalname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set vehicalname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column ewaybillno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set ewaybillno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column personname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set personname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try
            ' From orderno on, every column added is text(255) until regno, so these values are
            ' stored as strings even when they look numeric.
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column orderno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set orderno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column cnnoon text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set cnnoon='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column entrytype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set entrytype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column challanno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set challanno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' Declared text(255) rather than number, so values written here are kept as strings
            ' and compare as text, not as amounts.
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column previesnetamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set previesnetamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' regno and regbillno are number columns, and their '0' fill follows the same rule as
            ' every other block: it happens only when the column is new.
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column regno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set regno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column regbillno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set regbillno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' The last column in the sequence; when this block finishes, the method returns with
            ' no sign of which steps succeeded, since every catch is empty, so a caller cannot
            ' tell a fully built table from one where several alters failed.
            cmd = New OleDb.OleDbCommand("alter table saleentryest add column username text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleentryest set username='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
