' Brings the OLE DB table quatationdetails up to a fixed column layout, using the form's shared
' connection cnt and shared command field cmd. quatationdetailssetup runs a series of independent
' Try blocks. The first creates the table with only ascno. Each later block adds one column and
' then fills that column in every existing row with '0'. Every exception is swallowed, so the
' routine can be rerun: a step whose table or column already exists just fails and is skipped, and
' the steps after it still run.
Imports System.Data.OleDb
Partial Public Class updatesoftware
    Inherits Form

    ''' <summary>
    ''' cnt must already be open. If it is not, OleDbCommand.ExecuteNonQuery throws on every step,
    ''' each Catch swallows the error, and the routine returns without changing anything.
    ''' </summary>
    Sub quatationdetailssetup()
        Try
            ' The table is created with only ascno, and later blocks grow it column by column. If
            ' the table already exists, this statement throws, so the update below is skipped and
            ' existing ascno values stay as they are.
            cmd = New OleDbCommand("create table quatationdetails (ascno number);", cnt)
            cmd.ExecuteNonQuery()
            ' This only runs on a freshly created, and therefore empty, table, so it normally
            ' affects no rows.
            cmd = New OleDbCommand("update quatationdetails set ascno='0'", cnt)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
        End Try

        ' ascno was either just created above or was already in the table, so this alter throws
        ' whenever that column exists and its update is then skipped. The same pattern protects
        ' every later block: the reset to '0' is reached only when the alter has just added the
        ' column.
        Try
            cmd = New OleDbCommand("alter table quatationdetails add column ascno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            ' reader is a shared field of the form and is closed last in the block. Whatever this
            ' call does, the column and its zeros are already written by the time it runs.
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' Text columns are declared as text(255). Their existing rows are filled with the text
            ' '0' rather than left empty.
            cmd = New OleDbCommand("alter table quatationdetails add column productname text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' A newly added column holds no value in rows that already exist. This fills it so
            ' that older quotation rows have a value in the new field.
            cmd = New OleDbCommand("update quatationdetails set productname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table quatationdetails add column batchno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set batchno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            ' Numeric columns follow the same add-then-fill pattern, and the '0' literal is
            ' written into a number column. For example, on a table that already has ascno through
            ' netamt, every alter up to netamt throws and is skipped. The cessper alter then
            ' succeeds, and every row gets cessper set to 0.
            cmd = New OleDbCommand("alter table quatationdetails add column mrprate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set mrprate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table quatationdetails add column purrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set purrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table quatationdetails add column saleqty number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set saleqty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table quatationdetails add column salefree number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set salefree='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table quatationdetails add column disper1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set disper1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table quatationdetails add column disamt1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set disamt1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table quatationdetails add column amount number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set amount='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table quatationdetails add column totaldis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table quatationdetails add column onamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set onamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table quatationdetails add column gstper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set gstper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table quatationdetails add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        ' This block repeats the gstamt step. The gstamt block just above has already added that
        ' column or found it present, so this alter throws and its update never runs.
        Try
            cmd = New OleDbCommand("alter table quatationdetails add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Date columns are only added, with no fill step. Rows that already exist keep no
            ' value in expirydate.
            cmd = New OleDbCommand("alter table quatationdetails add column expirydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Blocks do not depend on one another: the failure of one alter never stops the next.
            ' A table that is missing several columns from anywhere in the list gets all of them
            ' in one pass.
            cmd = New OleDbCommand("alter table quatationdetails add column netrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set netrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table quatationdetails add column netamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table quatationdetails add column cessper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set cessper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table quatationdetails add column cessamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set cessamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        ' procode and accountcode are added as number columns, so their existing rows are filled
        ' with 0 the same way as the rate and amount columns.
        Try
            cmd = New OleDbCommand("alter table quatationdetails add column procode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set procode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table quatationdetails add column accountcode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set accountcode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table quatationdetails add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            ' invdate is the second date column, and like expirydate it is added without a fill,
            ' so existing rows keep no value in it.
            cmd = New OleDbCommand("alter table quatationdetails add column invdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            ' accountname and seriesname are text columns, so existing rows receive the text '0'
            ' here, not a numeric zero.
            cmd = New OleDbCommand("alter table quatationdetails add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table quatationdetails add column seriesname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set seriesname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table quatationdetails add column pack2 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set pack2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table quatationdetails add column totalloose number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set totalloose='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table quatationdetails add column netpurrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set netpurrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table quatationdetails add column salerate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set salerate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        ' itemscheme, itemnotes and itemnotes2 are text columns. The column order in the table
        ' follows the order of these blocks, because each alter appends its column at the end.
        Try
            cmd = New OleDbCommand("alter table quatationdetails add column itemscheme text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set itemscheme='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table quatationdetails add column actualrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set actualrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table quatationdetails add column itemnotes text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set itemnotes='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table quatationdetails add column itemnotes2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set itemnotes2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' This is the last column in the list. A column added to the table later needs another
            ' block of this same shape after this one, with its own Try so that a failure there
            ' cannot stop the steps before it.
            cmd = New OleDbCommand("alter table quatationdetails add column itemwiseprofit number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update quatationdetails set itemwiseprofit='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

    End Sub


End Class
