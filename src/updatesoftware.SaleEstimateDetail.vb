' Brings the Access table saleentrydetailest up to the column layout the sale estimate detail code
' expects, by creating the table and then adding each missing column through the shared OleDb
' connection cnt and command field cmd. Each step runs in its own Try with an empty Catch, so a
' step that fails, most often because the table or column already exists, is skipped and the next
' one still runs. Because of this the method can be called repeatedly, for example at every
' start-up, and only columns that are absent get added.
Imports System.Data.OleDb
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Requires cnt to be an open OleDbConnection before the call. Otherwise each ExecuteNonQuery
    ''' throws, every Catch swallows the error, and the method returns having changed nothing.
    ''' Columns are added in the order written, so a newly created table ends up with ascno first
    ''' and regbillno last.
    ''' </summary>
    Public Sub saleentrydetailssetupest()
        Try
            ' Creation fails and is skipped when the table already exists. That path leaves older
            ' databases untouched and lets the ALTER steps below fill in their missing columns.
            cmd = New OleDbCommand("create table saleentrydetailest (ascno number);", cnt)
            cmd.ExecuteNonQuery()
            ' On a freshly created table this update matches no rows, so it only matters for
            ' consistency with the later blocks.
            cmd = New OleDbCommand("update saleentrydetailest set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        ' Covers a table that exists but lacks ascno. When the table was just created above, ascno
        ' is already present, so this ALTER throws and the block is skipped.
        Try
            ' The update in each block sits after its ALTER inside the same Try. When the column
            ' already exists the ALTER throws first, so the update is never reached and existing
            ' values in that column are not overwritten with 0.
            cmd = New OleDbCommand("alter table saleentrydetailest add column ascno number", cnt)
            cmd.ExecuteNonQuery()
            ' Fills rows that existed before the column was added, which would otherwise hold Null
            ' in the new column. For example, a table with 5 old rows gets ascno = 0 on all 5.
            cmd = New OleDbCommand("update saleentrydetailest set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            ' Reached only when both the ALTER and the update succeed. Any exception jumps
            ' straight to the Catch and bypasses this call.
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Text columns are declared as text(255) and seeded with the string '0' rather than
            ' left empty, matching how the numeric columns are seeded.
            cmd = New OleDbCommand("alter table saleentrydetailest add column productname text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' After this update, old rows show productname '0', while rows inserted later take
            ' whatever the insert supplies.
            cmd = New OleDbCommand("update saleentrydetailest set productname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add column batchno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set batchno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Rate, quantity, discount and amount columns are all plain number columns. Each is
            ' added and seeded the same way so that old rows carry 0 instead of Null in
            ' calculations.
            cmd = New OleDbCommand("alter table saleentrydetailest add column mrprate number", cnt)
            cmd.ExecuteNonQuery()
            ' The value is written as a quoted literal even for numeric columns, leaving the
            ' conversion to the database engine.
            cmd = New OleDbCommand("update saleentrydetailest set mrprate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add column salerate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set salerate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add column saleqty number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set saleqty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add column salefree number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set salefree='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Columns disper1 and disamt1 are added as two independent blocks. If only one of them
            ' is missing, only that one is created and seeded.
            cmd = New OleDbCommand("alter table saleentrydetailest add column disper1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set disper1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add column disamt1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set disamt1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add column amount number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set amount='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add column totaldis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add column onamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set onamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add column gstper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set gstper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Date columns get no seeding update, so rows that existed before this column was
            ' added keep Null in expirydate.
            cmd = New OleDbCommand("alter table saleentrydetailest add column expirydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Columns netrate and netamt follow the same add-then-seed pattern. Their position
            ' after expirydate only affects column order in a newly built table.
            cmd = New OleDbCommand("alter table saleentrydetailest add column netrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set netrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add column netamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add column cessper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set cessper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add column cessamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set cessamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Columns procode and accountcode are numeric. Old rows get code 0 rather than Null.
            cmd = New OleDbCommand("alter table saleentrydetailest add column procode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set procode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add column accountcode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set accountcode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Column entryno is seeded with 0 for all pre-existing rows, so those rows share the
            ' same entryno value after the upgrade.
            cmd = New OleDbCommand("alter table saleentrydetailest add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Like expirydate, invdate is added without a default, so older rows hold Null here.
            cmd = New OleDbCommand("alter table saleentrydetailest add column invdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Columns accountname and seriesname are text columns seeded with the string '0' on
            ' old rows.
            cmd = New OleDbCommand("alter table saleentrydetailest add column seriesname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set seriesname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add column pack2 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set pack2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add column totalloose number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set totalloose='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add column netpurrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set netpurrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Columns regno and regbillno are numeric and are each added in their own block. A
            ' database that already has regno but lacks regbillno still gets regbillno in the last
            ' block.
            cmd = New OleDbCommand("alter table saleentrydetailest add column regno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set regno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrydetailest add column itemnotes text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set itemnotes='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' This is the last column added. Running the method against a fully upgraded table
            ' makes every ALTER throw, so no data is changed.
            cmd = New OleDbCommand("alter table saleentrydetailest add column regbillno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrydetailest set regbillno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


    End Sub
End Class
