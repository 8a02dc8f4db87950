' Brings the userlock table, reached through the shared OleDb connection cnt, up to its current
' set of columns, on a new database or an older one. The method is a fixed sequence of Try blocks.
' The first creates the table and its Admin row. Each later block adds one column and, only when
' that succeeds, fills it with a starting value for the rows already present. An exception ends
' only the block it occurs in and is discarded, so control goes on to the next block. Every block
' reuses the shared cmd field, and cnt must already be open.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.String

Partial Public Class updatesoftware
    Inherits Form


    ''' <summary>
    ''' Reports no result. The only way to see which steps ran is to look at the table afterwards.
    ''' On a database where every column already exists, each block throws at its first statement,
    ''' so a repeated call leaves the table as it was.
    ''' </summary>
    Public Sub userlocksetting()
        Try
            ' In Jet SQL, text(255) makes a text column of up to 255 characters. If cnt is not
            ' open, this statement and every later one throws, and the method returns with nothing
            ' changed.
            cmd = New OleDbCommand("create table userlock (username text(255));", cnt)
            cmd.ExecuteNonQuery()
            ' This INSERT is reached only when the CREATE just above succeeds, so an existing
            ' table keeps its rows as they are. Every block below follows the same pattern. A
            ' default is written once, when its column is first added, and never overwrites values
            ' already in the table.
            cmd = New OleDbCommand("insert into userlock (username) values ('Admin')", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            ' This and every following block need the table to exist, but they do not need each
            ' other. A failure in one block never stops the next block from being tried.
            cmd = New OleDbCommand("alter table userlock add column userpassword text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' Only the built-in Admin row receives this password; other existing rows keep it
            ' empty. Each later default has no WHERE clause: all users start with an identical
            ' value for a newly added column.
            cmd = New OleDbCommand("update userlock set userpassword='Admin' where username='Admin'", cnt)
            cmd.ExecuteNonQuery()
            ' reader is a shared field that this method never opens. Close runs only after both
            ' commands have finished. If it throws, the Catch absorbs the exception, and the new
            ' column and its value stay in place.
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' Rows added to the table after this runs do not pass through this UPDATE. They hold
            ' whatever usertype their own INSERT supplies.
            cmd = New OleDbCommand("alter table userlock add column usertype text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' The value written is lowercase 'admin', while the username and password set above
            ' use 'Admin'. A case-sensitive comparison against usertype must expect the lowercase
            ' form.
            cmd = New OleDbCommand("update userlock set usertype='admin'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' From here on, every added column is of type number. Its starting value is written as
            ' a quoted literal, '0' in all blocks except one.
            cmd = New OleDbCommand("alter table userlock add column regn number", cnt)
            cmd.ExecuteNonQuery()
            ' If this UPDATE throws after the ALTER succeeded, the column stays empty. Later runs
            ' do not fill it, because the ALTER fails first and skips the UPDATE.
            cmd = New OleDbCommand("update userlock set regn='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' regn, regu and regd are added in separate blocks. One of them can exist without the
            ' others if a block fails partway through.
            cmd = New OleDbCommand("alter table userlock add column regu number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set regu='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column regd number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set regd='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column moneyn number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set moneyn='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column moneyu number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set moneyu='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column moneyd number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set moneyd='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' Example: the table already has every column through moneyd. Then the CREATE and
            ' every ALTER up to moneyd throw and are skipped. This ALTER is the first to succeed,
            ' and from here to the end each column is added and set for every existing row.
            cmd = New OleDbCommand("alter table userlock add column regreceivefeeamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set regreceivefeeamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' To add another column, copy a whole block. The ALTER and its UPDATE must stay inside
            ' one Try, so that the starting value is written only on the call that creates the
            ' column.
            cmd = New OleDbCommand("alter table userlock add column dischargeentry number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set dischargeentry='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table userlock add column dischargeupdate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set dischargeupdate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column dischargedel number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set dischargedel='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' If an UPDATE were moved out of its Try, it would run on every call. It would then
            ' reset values stored since the column was added back to the starting value.
            cmd = New OleDbCommand("alter table userlock add column testnamenew number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set testnamenew='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column testnameupdate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set testnameupdate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column testnamedel number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set testnamedel='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' Columns are appended in the order their blocks succeed. On a database upgraded over
            ' several runs, this matches the block order only while no block has failed for
            ' reasons other than the column already existing.
            cmd = New OleDbCommand("alter table userlock add column samplenew number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set samplenew='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column sampleupdate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set sampleupdate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column sampledel number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set sampledel='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' Like the blocks around it, this one leaves earlier columns alone. Only the single
            ' column it names is created and filled.
            cmd = New OleDbCommand("alter table userlock add column ipdnew number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set ipdnew='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column ipdupdate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set ipdupdate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column ipddel number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set ipddel='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' The starting value applies to the rows present when the column is created. A row
            ' inserted later without this column gets no value from this method.
            cmd = New OleDbCommand("alter table userlock add column entrydatelock number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set entrydatelock='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' testentry, testupdate and testdelete form one more group of three columns. Each is
            ' added and set in its own block.
            cmd = New OleDbCommand("alter table userlock add column testentry number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set testentry='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column testupdate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set testupdate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column testdelete number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set testdelete='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' The feeentry, feeupdate and feedelete blocks each write '0' into every existing row.
            ' Afterwards all users hold the same value for these columns until something else
            ' changes them.
            cmd = New OleDbCommand("alter table userlock add column feeentry number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set feeentry='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column feeupdate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set feeupdate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column feedelete number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set feedelete='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' A block whose ALTER fails for any reason, not only an existing column, skips its
            ' UPDATE the same way. The cause is never reported.
            cmd = New OleDbCommand("alter table userlock add column diagnosisentry number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set diagnosisentry='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column diagnosisupdate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set diagnosisupdate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column diagnosisdel number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set diagnosisdel='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' The Admin row created with the table is one of the existing rows, so it receives
            ' this '0' like every other user.
            cmd = New OleDbCommand("alter table userlock add column usercontrol number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set usercontrol='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' Whether this block runs depends only on whether regdatelock is missing. Values in
            ' other columns of the table play no part.
            cmd = New OleDbCommand("alter table userlock add column regdatelock number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set regdatelock='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' The ALTER and its UPDATE run as separate statements with no transaction around them.
            ' A failure between them leaves the column added but empty.
            cmd = New OleDbCommand("alter table userlock add column hospitalinmedicinelock number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set hospitalinmedicinelock='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' saledelmed, purdelmed, receiptdelmed and voucherdelmed are added one at a time. Any
            ' subset of them can already exist when the method runs.
            cmd = New OleDbCommand("alter table userlock add column saledelmed number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set saledelmed='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column purdelmed number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set purdelmed='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column receiptdelmed number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set receiptdelmed='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' Same pattern as the blocks before it: the column is added and every existing row is
            ' set to '0' only when the column was missing.
            cmd = New OleDbCommand("alter table userlock add column voucherdelmed number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set voucherdelmed='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' The four update columns that follow mirror the four delete columns above, one block
            ' each, with the same starting value of '0'.
            cmd = New OleDbCommand("alter table userlock add column saleupdatemed number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set saleupdatemed='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table userlock add column purupdatemed number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set purupdatemed='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column recupdatemed number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set recupdatemed='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table userlock add column vouupdatemed number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set vouupdatemed='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' dailycollectionhos is added as a number column like the others, but its starting
            ' value below differs from theirs.
            cmd = New OleDbCommand("alter table userlock add column dailycollectionhos number", cnt)
            cmd.ExecuteNonQuery()
            ' This is the only block that writes '1' rather than '0'. Every row present when the
            ' column is added starts with a different value here than in the surrounding columns.
            cmd = New OleDbCommand("update userlock set dailycollectionhos='1'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' openinglock goes back to a starting value of '0'.
            cmd = New OleDbCommand("alter table userlock add column openinglock number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set openinglock='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            ' lockdatesamplevourec is filled for existing rows only on the call that creates it,
            ' like every other column.
            cmd = New OleDbCommand("alter table userlock add column lockdatesamplevourec number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set lockdatesamplevourec='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' voun, vouu and voud repeat the three-column grouping used by regn, regu and regd,
            ' each in its own block.
            cmd = New OleDbCommand("alter table userlock add column voun number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set voun='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column vouu number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set vouu='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column voud number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set voud='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            ' The two optical bill columns below are independent blocks. Adding one does not
            ' require the other to exist.
            cmd = New OleDbCommand("alter table userlock add column opticalbillupdate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set opticalbillupdate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table userlock add column opticalbilldelete number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set opticalbilldelete='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' hosnamechangeold starts at '0' for every row present when it is added.
            cmd = New OleDbCommand("alter table userlock add column hosnamechangeold number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set hosnamechangeold='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' This is the final block. After it has been tried, whether it succeeded or not, the
            ' method returns to its caller.
            cmd = New OleDbCommand("alter table userlock add column sampleratelock number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userlock set sampleratelock='0'", cnt)
            cmd.ExecuteNonQuery()
            ' The Close here runs after the last UPDATE has finished, so an exception from it
            ' cannot undo the sampleratelock column or its value.
            reader.Close()
        Catch ex As Exception
        End Try

    End Sub


    
End Class
