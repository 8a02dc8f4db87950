' Brings the salewhosaledetail table up to the column set the program expects, creating the table
' if it is absent and adding any column it lacks. The single method works through the shared
' connection cnt and the shared cmd and reader fields of the form. It issues one ALTER TABLE per
' column, each followed by an UPDATE that fills the rows already stored. Every step sits in its
' own Try with an empty Catch, so a failing step is skipped silently and the next one still runs.
' Because ALTER fails on a column that already exists, repeated calls leave established columns
' and their data unchanged.
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Data.SqlClient

Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Needs cnt open before the call, since ExecuteNonQuery on a closed connection throws; the
    ''' empty Catch blocks would then swallow every step and leave the schema untouched with no
    ''' error shown. Nothing is returned, so a caller cannot tell which columns were actually added.
    ''' </summary>
    Sub salewhosaledetailsetup()

        Try
            ' Creating the table with ascno alone gives the later ALTER blocks a table to extend.
            ' If the table already exists, CREATE throws and the UPDATE below is skipped, so
            ' existing rows keep their ascno values.
            cmd = New OleDb.OleDbCommand("create table salewhosaledetail (ascno number);", cnt)
            cmd.ExecuteNonQuery()
            ' Right after a successful CREATE the table has no rows, so this UPDATE affects
            ' nothing.
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        'step 2
        Try
            ' Covers a table that exists without ascno. When the table was just created above, or
            ' ascno was added on an earlier run, ALTER throws and the UPDATE is skipped.
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column ascno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            ' reader is a shared field that is not opened here. Close runs only after both
            ' commands, so anything it throws reaches the Catch after the column and its fill are
            ' already applied. Every later block ends the same way.
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' Each block follows one pattern: ALTER adds the column, then UPDATE writes a default
            ' into every existing row so that old rows do not hold NULL. Numeric and text columns
            ' alike receive the quoted value '0'.
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column productname text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' The UPDATE has no WHERE clause, but because it follows ALTER in the same Try it runs
            ' only when the column has just been added. It never runs against a column that was
            ' already present, so saved product names are never reset.
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set productname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column batchno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set batchno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column mrprate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set mrprate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column purrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set purrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Example: on a table that already has ascno through purrate, every block up to here
            ' fails at ALTER and leaves data untouched. This block then adds saleqty and sets it
            ' to 0 in all old rows, and each later block does the same for its own column.
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column saleqty number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set saleqty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column salefree number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set salefree='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column disper1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set disper1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column disamt1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set disamt1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        ' Blocks do not depend on one another, so a failure here does not stop totaldis and the
        ' rest from being attempted. The table can therefore end up with only some of the new
        ' columns, and a later call adds the ones still missing.
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column amount number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set amount='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column totaldis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column onamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set onamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column gstper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set gstper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Date columns get no fill step, so rows that existed before expirydate was added keep
            ' NULL in it. Code reading this column has to allow for that.
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column expirydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column netrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set netrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column netamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column cessper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set cessper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column cessamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set cessamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column procode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set procode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column accountcode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set accountcode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Like expirydate, invdate is added without an UPDATE, so older rows have no value in
            ' it.
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column invdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column seriesname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set seriesname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column pack2 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set pack2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column totalloose number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set totalloose='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column netpurrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set netpurrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column salerate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set salerate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Text columns are declared text(255), and the fill writes the string '0'. Empty
            ' scheme and note fields on older rows therefore read back as '0' rather than blank.
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column itemscheme text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set itemscheme='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column actualrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set actualrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column itemnotes text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set itemnotes='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column itemnotes2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set itemnotes2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column itemwiseprofit number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set itemwiseprofit='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' This is the only column whose default is not '0': existing rows get 'G1', so older
            ' sale lines take that branch value when the column is first added.
            cmd = New OleDb.OleDbCommand("alter table salewhosaledetail add column godownbranch text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update salewhosaledetail set godownbranch='G1'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
    
End Class
