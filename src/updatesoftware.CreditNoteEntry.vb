' Updates the database schema for credit note entries, test formulas, test designs and staff
' attendance by sending DDL through the shared command `cmd` on the shared connection `cnt`. Each
' sub first tries to create its table, then tries to add each column in its own `Try` block. The
' empty `Catch` swallows the error raised when the table or column already exists, so the subs can
' be run again on every start without stopping. After a column is added, an update writes '0' into
' it for the rows already stored. That update is skipped whenever the alter throws, so values in
' columns that already existed are left as they are. `cnt` must be open before any sub runs, since
' every failure, including a closed connection, is ignored without a message.
Imports System.Data.OleDb
Imports System.Drawing.Text
Imports Microsoft.Office.Interop
Imports System.IO.File
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates `creditnoteentry` with `entryno` as its only column, then adds the remaining columns
    ''' one by one in a fixed order. A column whose alter fails is left out, and the sub carries on
    ''' with the next block, so one bad column never stops the ones after it.
    ''' </summary>
    Public Sub creditnoteentrysetup()
        ' When the table already exists, the create throws and the catch skips the update, so
        ' stored `entryno` values are not reset.
        Try
            cmd = New OleDbCommand("create table creditnoteentry (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            ' The table was created a moment ago and has no rows, so this update changes nothing.
            cmd = New OleDbCommand("update creditnoteentry set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        ' Covers a `creditnoteentry` table that exists without `entryno`. On a fresh database the
        ' create above already made the column, so this alter throws and the block ends at once.
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            ' Reached only after a successful alter. It gives each older row '0' in the new column
            ' instead of leaving it null.
            cmd = New OleDbCommand("update creditnoteentry set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            ' `reader` is a shared field this sub never opens. An exception here is swallowed too,
            ' and it comes after the column and its default are already in place, so neither is
            ' undone.
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Every block from here follows the same steps: add the column, then fill existing
            ' rows with '0'. On a second run each alter throws, so none of these updates runs
            ' again.
            cmd = New OleDbCommand("alter table creditnoteentry add column invno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set invno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column invseries text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set invseries='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' `invdate` is the only datetime column the sub adds. `invtime` follows as a separate
            ' text column.
            cmd = New OleDbCommand("alter table creditnoteentry add column invdate datetime", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set invdate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column invtime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set invtime='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column address1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set address1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column address2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set address2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column mobileno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set mobileno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column drname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set drname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column invnotes text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set invnotes='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' `totalamt` through `receiveamt` are numeric columns. They get the same quoted '0'
            ' default as the text columns.
            cmd = New OleDbCommand("alter table creditnoteentry add column totalamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set totalamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column totaldis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column totaltax number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set totaltax='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column adjamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set adjamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column frieghtamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set frieghtamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column cashdisper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set cashdisper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column cashdisamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set cashdisamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column roundedamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set roundedamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column netamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column receiveamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set receiveamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' `invmode` and the transport, person and order columns after it are all text(255) and
            ' default to the string '0'.
            cmd = New OleDbCommand("alter table creditnoteentry add column invmode text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set invmode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column transportname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set transportname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' A column name already present in the table makes the alter throw, and the catch ends
            ' the block before the update.
            cmd = New OleDbCommand("alter table creditnoteentry add column vehicalname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set vehicalname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Repeats the `vehicalname` alter above. With that column present this alter throws,
            ' so the block leaves the table unchanged.
            cmd = New OleDbCommand("alter table creditnoteentry add column vehicalname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set vehicalname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column ewaybillno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set ewaybillno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column personname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set personname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column orderno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set orderno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column cnnoon text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set cnnoon='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' `entrytype` is a plain text column. The only value this code ever writes into it is
            ' '0' for older rows.
            cmd = New OleDbCommand("alter table creditnoteentry add column entrytype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set entrytype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table creditnoteentry add column challanno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set challanno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' `previesnetamt` is text(255), unlike the numeric amount columns above. Values read
            ' back from it through OleDb are therefore strings.
            cmd = New OleDbCommand("alter table creditnoteentry add column previesnetamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set previesnetamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' `regbillno` is numeric, unlike `invno` and `challanno`, which are stored as text.
            cmd = New OleDbCommand("alter table creditnoteentry add column regbillno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnoteentry set regbillno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' The point-of-sale credit note writes a sale bill's values up to gstinself, and its
        ' update sets the receipt and ship-to columns by name.
        For Each c In {"dispatchdocno text(255)", "dispatchthrough text(255)", "destination text(255)", "termsofdelivery text(255)", "otherreceiveamt number", "otherrectype text(255)", "cashreceiveamt number", "shiptodetails text(255)", "gstinself text(255)"}
            ' Unlike the blocks above, no update follows these alters, so rows that existed before
            ' each column was added hold null in it.
            Try
                ' Each entry in the array carries both the name and the type. For example,
                ' "otherreceiveamt number" gives "alter table creditnoteentry add column
                ' otherreceiveamt number".
                cmd = New OleDbCommand("alter table creditnoteentry add column " & c, cnt)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Applies the same create-then-add pattern to `testerpformula`. Its text columns are limited
    ''' to 25 characters, against 255 in `creditnoteentry`.
    ''' </summary>
    Public Sub testerpformulasetting()
        Try
            ' On a new database this makes `groupname` at once. The alter two blocks down then
            ' throws and only adds the column to a table that lacks it.
            cmd = New OleDbCommand("create table testerpformula (groupname text(25));", cnt)
            cmd.ExecuteNonQuery()
            ' Runs on an empty table, so it changes no rows. When the create throws, this line is
            ' never reached.
            cmd = New OleDbCommand("update testerpformula set groupname='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testerpformula add column groupname text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testerpformula set groupname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The numeric columns from `testidno` to `testparaunderline` all receive '0' on rows
            ' that existed before each alter. Rows inserted later get whatever the inserting code
            ' writes.
            cmd = New OleDbCommand("alter table testerpformula add column testidno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testerpformula set testidno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testerpformula add column testname text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testerpformula set testname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' As in every block, if this alter throws, the update below is skipped. The later
            ' blocks still run because each has its own catch.
            cmd = New OleDbCommand("alter table testerpformula add column formulanumber number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testerpformula set formulanumber='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testerpformula add column rounded number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testerpformula set rounded='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testerpformula add column testparabold number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testerpformula set testparabold='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testerpformula add column testparaitelic number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testerpformula set testparaitelic='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testerpformula add column testparaunderline number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testerpformula set testparaunderline='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sets up `testerpdesign` the same way. Its text columns use text(225) rather than text(255).
    ''' </summary>
    Public Sub testnamedesignsetup()
        Try
            ' The table starts with `testgroup`, and no later block adds that column. A table that
            ' exists without `testgroup` therefore never gains it here.
            cmd = New OleDbCommand("create table testerpdesign (testgroup text(225));", cnt)
            cmd.ExecuteNonQuery()
            ' The table is new and empty at this point, so no rows change.
            cmd = New OleDbCommand("update testerpdesign set testgroup='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testerpdesign add column testname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testerpdesign set testname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' `testparabold`, `testparaitelic` and `testparaunderline` are numeric. Each is filled
            ' with '0' on older rows only when its alter succeeds.
            cmd = New OleDbCommand("alter table testerpdesign add column testparabold number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testerpdesign set testparabold='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testerpdesign add column testparaitelic number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testerpdesign set testparaitelic='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testerpdesign add column testparaunderline number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testerpdesign set testparaunderline='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Only adds columns and has no create step for `staffattandance`. If that table is missing,
    ''' both alters throw and nothing changes.
    ''' </summary>
    Public Sub attandancestaff()
        Try
            ' `daysno` and `dateconvert` are text(25), so older attendance rows receive the string
            ' '0' in each rather than a number.
            cmd = New OleDbCommand("alter table staffattandance add column daysno text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update staffattandance set daysno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Runs even when the `daysno` block above failed, because each block catches its own
            ' error.
            cmd = New OleDbCommand("alter table staffattandance add column dateconvert text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update staffattandance set dateconvert='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
