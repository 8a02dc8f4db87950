' Brings the saleentrydetail table of the OleDb database up to the column layout the sale entry
' code reads, so the same program can run on a new or an older database file. The single method
' first tries to create the table, then works down a fixed list of columns: it tries to add each
' one and, when the add succeeds, fills that column with 0 in the rows already present. Every step
' sits in its own Try block with an empty Catch, so a step that throws, such as adding a table or
' column that already exists, is skipped and the next one still runs. It relies on the connection
' cnt and the command cmd, which are declared outside this method.
Imports System.Data.OleDb
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports Microsoft.Office.Interop
Imports System.Drawing.Text
Imports System.Drawing.Printing
Imports System.Text.ASCIIEncoding
Imports Microsoft.Office.Interop.Excel
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Can be run any number of times: on a database that already has every column, each DDL
    ''' statement throws and is swallowed, and the data is left as it was. cnt must already be open,
    ''' because ExecuteNonQuery on a closed connection throws, and that error is swallowed too,
    ''' leaving the table unchanged with no message.
    ''' </summary>
    Sub saleentrydetailsetup()
        Try
            ' Creates the table with only ascno so that the ALTER statements below have a table to
            ' extend. If the table already exists, this throws, the update is skipped and control
            ' moves to the next block. It must stay first, because with no table every ALTER below
            ' would fail silently.
            cmd = New OleDbCommand("create table saleentrydetail (ascno number);", cnt)
            cmd.ExecuteNonQuery()
            ' A table that was just created has no rows, so this update changes nothing there.
            cmd = New OleDbCommand("update saleentrydetail set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' When the table was created just above, ascno already exists, so this ALTER throws
            ' and the update is skipped. It adds ascno only to a table that was created earlier
            ' without it.
            cmd = New OleDbCommand("alter table saleentrydetail add column ascno number", cnt)
            cmd.ExecuteNonQuery()
            ' ALTER leaves the new column Null in rows that already exist, and this update gives
            ' those older sale lines a 0 instead. The update follows the ALTER inside the same
            ' Try, so it runs only when the column was really added, and a rerun never overwrites
            ' stored values.
            cmd = New OleDbCommand("update saleentrydetail set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Text columns hold at most 255 characters, and existing rows receive the string 0 in
            ' them rather than Null.
            cmd = New OleDbCommand("alter table saleentrydetail add column productname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set productname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column batchno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set batchno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' On a database that lacks only mrprate, this is the one block whose ALTER succeeds.
            ' mrprate is added and set to 0 in old rows, while every other block throws on its
            ' ALTER and is skipped.
            cmd = New OleDbCommand("alter table saleentrydetail add column mrprate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set mrprate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column salerate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set salerate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column saleqty number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set saleqty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' The order of these blocks is the order in which missing columns are appended to the
            ' table.
            cmd = New OleDbCommand("alter table saleentrydetail add column salefree number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set salefree='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' disper1 and disamt1 get separate blocks, so if one already exists the other can
            ' still be added. A failure in one Try never stops the next.
            cmd = New OleDbCommand("alter table saleentrydetail add column disper1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set disper1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column disamt1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set disamt1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column amount number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set amount='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column totaldis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column onamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set onamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column gstper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set gstper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' Unlike the other columns, expirydate gets no update after its ALTER. Rows that
            ' existed before it was added keep a Null date, so code that reads this column has to
            ' handle Null.
            cmd = New OleDbCommand("alter table saleentrydetail add column expirydate datetime", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column netrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set netrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column netamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column cessper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set cessper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column cessamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set cessamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column procode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set procode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column accountcode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set accountcode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' invdate is handled like expirydate: it is added with no follow-up update, so
            ' existing rows keep Null in it.
            cmd = New OleDbCommand("alter table saleentrydetail add column invdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' accountname and seriesname are text columns. Old rows get the string 0 in them, not
            ' an empty string.
            cmd = New OleDbCommand("alter table saleentrydetail add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set accountname='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column seriesname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set seriesname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column pack2 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set pack2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column totalloose number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set totalloose='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column netpurrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set netpurrate='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' To add another column, append one more independent block of the same add-then-zero
            ' shape. Placing it after the CREATE means it also runs on a freshly created table.
            cmd = New OleDbCommand("alter table saleentrydetail add column regno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set regno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column itemnotes text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set itemnotes='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetail add column regbillno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set regbillno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' The column name itemwaiseprofit is used exactly as written, and queries must use the
            ' same spelling. Renaming it here would add a second column on databases that already
            ' have the first one.
            cmd = New OleDbCommand("alter table saleentrydetail add column itemwaiseprofit number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetail set itemwaiseprofit='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

    End Sub
End Class
