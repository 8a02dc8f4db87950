' Brings the purchaseentrydetail table of the OleDb database up to the column layout the form
' expects, so an older database can be upgraded in place. The one method first tries to create the
' table. It then tries to add each column in turn, and after each successful add it fills that
' column in every existing row with a starting value. Every step runs in its own Try block with an
' empty Catch, so a failing step, most often because the table or column already exists, is
' skipped and the rest still run. All work goes through the shared cmd and cnt fields, and the
' shared reader is closed after each add.
Imports System.Data.OleDb

Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Can be called on every start. On a database that already has every column, each ALTER fails,
    ''' so the matching UPDATE after it never runs and stored values are left alone. cnt has to be
    ''' open before the call. Otherwise every ExecuteNonQuery throws, each failure is swallowed, and
    ''' the method returns having changed nothing.
    ''' </summary>
    Public Sub purchasedetailsetup()
        'purchase detail
        Try
            ' Runs first so the later ALTER statements have a table to work on. When the table
            ' already exists this CREATE fails and control jumps to the next block, leaving the
            ' table as it is.
            cmd = New OleDbCommand("create table purchaseentrydetail (ascno number);", cnt)
            cmd.ExecuteNonQuery()
            ' A table created one line earlier has no rows, so this update touches zero rows.
            cmd = New OleDbCommand("update purchaseentrydetail set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' Adds ascno to a table that existed before this run without it. If the CREATE above
            ' just made the table, the column is already there, so the ALTER throws and the UPDATE
            ' is skipped.
            cmd = New OleDbCommand("alter table purchaseentrydetail add column ascno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            ' reader is a shared field of the form and is not opened in this method. The close
            ' comes only after both commands have succeeded, and any exception it raises is
            ' swallowed along with the rest.
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Text columns are declared as text(255), the widest plain text size in an Access
            ' table, and are filled with the string '0'.
            cmd = New OleDbCommand("alter table purchaseentrydetail add column productname text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' Example: if the table held 40 rows when productname was added, all 40 get '0'. Rows
            ' inserted later get whatever their INSERT supplies, since the column declares no
            ' default.
            cmd = New OleDbCommand("update purchaseentrydetail set productname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column batchno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set batchno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column mrprate number", cnt)
            cmd.ExecuteNonQuery()
            ' Number columns are filled with a quoted '0' in the same way. Each fill runs only in
            ' the run that adds its column, so a later change to a starting value reaches only
            ' databases where that column is still missing.
            cmd = New OleDbCommand("update purchaseentrydetail set mrprate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column purrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set purrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column saleqty number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set saleqty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column salefree number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set salefree='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column disper1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set disper1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column disamt1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set disamt1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column amount number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set amount='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column totaldis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column onamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set onamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column gstper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set gstper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' Date columns get no filling UPDATE. Rows that existed before expirydate was added
            ' keep a null there, unlike the number and text columns, which start at '0'.
            cmd = New OleDbCommand("alter table purchaseentrydetail add column expirydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column netrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set netrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column netamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column cessper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set cessper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column cessamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set cessamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column procode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set procode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column accountcode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set accountcode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' invdate follows the same rule as expirydate: it is added with no UPDATE, so existing
            ' rows hold null.
            cmd = New OleDbCommand("alter table purchaseentrydetail add column invdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column seriesname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set seriesname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column pack2 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set pack2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column totalloose number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set totalloose='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column netpurrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set netpurrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column salerate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set salerate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' itemscheme is a text column but still starts as the string '0' rather than an empty
            ' value.
            cmd = New OleDbCommand("alter table purchaseentrydetail add column itemscheme text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set itemscheme='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column actualrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set actualrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column traderate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetail set traderate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column entrytype text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' entrytype is the first column whose starting value is not '0'. Every row present
            ' when it is added is marked 'PUR'.
            cmd = New OleDbCommand("update purchaseentrydetail set entrytype='PUR'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetail add column godownbranch text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' godownbranch likewise starts as 'G1' for every row present when the column is added.
            ' As with the other columns, this update is skipped on later runs, so rows given a
            ' different branch are not overwritten.
            cmd = New OleDbCommand("update purchaseentrydetail set godownbranch='G1'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
