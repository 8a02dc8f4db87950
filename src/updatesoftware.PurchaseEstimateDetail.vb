' Brings the purchaseentrydetailest table on the shared OleDb connection cnt up to a fixed set of
' columns, whether the table is missing or from an older layout. It runs a chain of independent
' Try blocks. Each block sends one DDL statement through the shared cmd field and, only if that
' succeeds, one UPDATE that fills the new column in rows already stored. Every exception is
' swallowed, so a block whose table or column already exists does nothing and the next block still
' runs. The method can therefore be called again on an upgraded database without touching existing
' values.
Imports System.Data.OleDb
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and reports nothing, so the caller cannot tell which columns were added.
    ''' cnt must already be open, because ExecuteNonQuery on a closed OleDbConnection throws, and
    ''' every block would then be skipped without notice.
    ''' </summary>
    Public Sub purchasedetailestsetup()
        Try
            ' Creates the table with ascno as its only column, and the blocks below add the rest,
            ' so new and old tables go through the same steps. If the table already exists, this
            ' statement throws and the whole first block is skipped.
            cmd = New OleDbCommand("create table purchaseentrydetailest (ascno number);", cnt)
            cmd.ExecuteNonQuery()
            ' On a table created a moment ago there are no rows yet, so this update changes
            ' nothing.
            cmd = New OleDbCommand("update purchaseentrydetailest set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        ' Covers a table that existed before but lacks ascno. On a table just created above, ascno
        ' is already present, so the ALTER throws and the update below is skipped.
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column ascno number", cnt)
            cmd.ExecuteNonQuery()
            ' The fill only runs after the ALTER succeeds, so rows get the '0' value exactly once,
            ' when the column is first added; later calls never overwrite values entered since
            ' then.
            cmd = New OleDbCommand("update purchaseentrydetailest set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' Every remaining block follows the same add-then-fill pattern, one column per block,
            ' so a new column means a new block of its own. Keeping each block in its own Try lets
            ' one failure leave the others unaffected.
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column productname text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' Rows that existed before this column was added get the string '0' as a placeholder
            ' instead of staying null.
            cmd = New OleDbCommand("update purchaseentrydetailest set productname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column batchno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set batchno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Number columns from here on are also filled with the literal '0' for all existing
            ' rows, right after the column is created.
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column mrprate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set mrprate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column purrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set purrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column saleqty number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set saleqty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column salefree number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set salefree='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column disper1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set disper1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column disamt1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set disamt1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column amount number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set amount='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column totaldis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column onamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set onamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column gstper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set gstper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Repeats the gstamt block above. Once the earlier block has added gstamt, this ALTER
            ' throws and the block does nothing.
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Date columns have no fill step, so rows stored before this column was added keep a
            ' null expirydate.
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column expirydate datetime", cnt)

            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column netrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set netrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column netamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column cessper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set cessper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column cessamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set cessamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' procode and accountcode are added like the other number columns, so rows stored
            ' before them read '0' in both.
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column procode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set procode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column accountcode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set accountcode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' As with expirydate, no UPDATE follows, so rows stored before this column was added
            ' keep a null invdate.
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column invdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column seriesname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set seriesname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column pack2 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set pack2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column totalloose number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set totalloose='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column netpurrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set netpurrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column salerate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set salerate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' itemscheme is a text column, so it gets the text placeholder '0' in existing rows,
            ' like productname and batchno.
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column itemscheme text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set itemscheme='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column actualrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set actualrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column traderate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailest set traderate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column entrytype text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' Unlike the '0' placeholder used elsewhere, rows stored before this column existed
            ' are all marked 'PUR-EST', so every earlier line ends up with that entry type.
            cmd = New OleDbCommand("update purchaseentrydetailest set entrytype='PUR-EST'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailest add column batchsymbol text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' Rows that already exist get '*' as their batchsymbol. The ALTER above sets no column
            ' default, so rows inserted later hold whatever the inserting code supplies, or null.
            cmd = New OleDbCommand("update purchaseentrydetailest set batchsymbol='*'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


    End Sub

End Class
