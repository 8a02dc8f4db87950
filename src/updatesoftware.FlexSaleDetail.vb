' Brings the saleentryflexdetail table in the OleDb database on the shared connection cnt up to
' the column layout the sale entry code expects, and creates the table if it does not exist. The
' one method runs a fixed sequence of independent steps. Each step sits in its own Try block with
' an empty Catch, so a step that fails, for example because the table or column is already there,
' is skipped silently and the next step still runs. Every step reuses the class fields cmd and
' reader. cnt must already be open before the method is called, or every step fails.
Imports System.Data.OleDb
Imports softwizserialno.Class1
Imports System.Net.Mail
Imports System.IO.Ports
Imports System.Net.NetworkInformation
Partial Public Class updatesoftware
    Inherits Form

    ''' <summary>
    ''' Safe to rerun on every upgrade: on a database that already has every column, each CREATE and
    ''' ALTER throws, nothing changes and stored values are kept. On an older database only the
    ''' missing columns are added. For example, take a table that has only ascno and productname.
    ''' The first two blocks and the productname block throw and are skipped, while heighttotal and
    ''' every later column is added and set to 0.
    ''' </summary>
    Public Sub saleentryflexdetails()
        ' Creating the table with only ascno comes first because each later ALTER needs the table
        ' to exist. If the table already exists, the CREATE throws and the block ends before its
        ' UPDATE.
        Try
            ' Each step assigns a new command to the shared cmd field rather than reusing the
            ' previous one.
            cmd = New OleDbCommand("create table saleentryflexdetail (ascno number);", cnt)
            cmd.ExecuteNonQuery()
            ' Runs only when the CREATE succeeded, so on a freshly created empty table it touches
            ' no rows.
            cmd = New OleDbCommand("update saleentryflexdetail set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        ' Covers a table that existed without ascno: the CREATE above failed, so the column is
        ' added here instead. When the table was just created, this ALTER throws because ascno
        ' already exists, and the Catch skips the step.
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column ascno number", cnt)
            cmd.ExecuteNonQuery()
            ' The UPDATE after each ALTER is reached only when the column was newly added.
            ' Existing rows then get 0 in place of null, and values saved earlier are not
            ' overwritten on later runs, because the ALTER throws first.
            cmd = New OleDbCommand("update saleentryflexdetail set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Text columns are added as text(255) and are filled with the string '0', the same as
            ' the numeric columns.
            cmd = New OleDbCommand("alter table saleentryflexdetail add column productname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set productname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' Every following block has the same shape: add one column, then set it to 0 in existing
        ' rows. A new column is added by copying a block. Its place in the sequence does not
        ' matter, because no block depends on another succeeding.
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column heighttotal text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set heighttotal='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column weighttotal number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set weighttotal='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column purrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set purrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column saleqty number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set saleqty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column sqfttotal number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set sqfttotal='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column disper1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set disper1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column disamt1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set disamt1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column amount number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set amount='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column totaldis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column onamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set onamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column gstper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set gstper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Date columns get no UPDATE, so rows that existed before expirydate was added keep
            ' null in it.
            cmd = New OleDbCommand("alter table saleentryflexdetail add column expirydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column netrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set netrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column netamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column cessper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set cessper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column cessamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set cessamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column procode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set procode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column accountcode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set accountcode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' As with expirydate, invdate stays null in rows that existed before the column was
            ' added.
            cmd = New OleDbCommand("alter table saleentryflexdetail add column invdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column seriesname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set seriesname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column pack2 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set pack2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column totalloose number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set totalloose='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column netpurrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set netpurrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column salerate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set salerate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column itemscheme text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set itemscheme='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryflexdetail add column actualrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set actualrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Last step. Any column added after it needs its own Try block too; otherwise a
            ' failing ALTER on a database that already has that column would leave the method with
            ' an exception.
            cmd = New OleDbCommand("alter table saleentryflexdetail add column itemnotes text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflexdetail set itemnotes='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
