' Brings an OLE DB database up to the column layout used for green-vegetable sale detail rows and
' for their returns, and is written so it can run again and again against old or new databases.
' Each of the two subs first tries to create its table with a single productname column, then
' tries to add each further column in its own Try block, and any failure there is swallowed. When
' adding a column succeeds, the UPDATE that follows fills that column in every existing row with a
' default: '0' for most columns and a label for the three head columns. Both subs share the form's
' cmd, cnt and reader members, so cnt must already be an open connection when either sub is
' called.
Imports System.Data.OleDb
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds or extends salegreenvegdetails one column per Try block, so a failure in one block
    ''' never stops the later ones. On a fresh database every step succeeds; on one that already has
    ''' the full layout every ALTER fails and nothing is changed.
    ''' </summary>
    Sub salegreenvegdetails()
        Try
            ' CREATE TABLE fails when the table already exists, which jumps straight to the empty
            ' Catch. That is how an existing table is left as it is, with its rows intact.
            cmd = New OleDbCommand("create table salegreenvegdetails (productname text(225));", cnt)
            cmd.ExecuteNonQuery()
            ' Runs only right after a successful create, when the table is still empty, so it
            ' touches zero rows. It exists to keep the same create-then-fill pattern as the blocks
            ' below.
            cmd = New OleDbCommand("update salegreenvegdetails set productname='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' Adding a column that is already there fails, and the backfill on the next lines is
            ' then skipped. Keeping the UPDATE inside the same Try, after the ALTER, is what stops
            ' each later run from overwriting values users have entered.
            cmd = New OleDbCommand("alter table salegreenvegdetails add column batchno text(225)", cnt)
            cmd.ExecuteNonQuery()
            ' Sets batchno to '0' in every row that existed before the column was added, so old
            ' rows do not keep an empty value in the new column.
            cmd = New OleDbCommand("update salegreenvegdetails set batchno='0'", cnt)
            cmd.ExecuteNonQuery()
            ' Runs only when both commands above succeed. An exception from it is caught by this
            ' same block after the column has already been added and filled, so it cannot undo
            ' either step.
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetails add column trademark text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set trademark='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Example: a database whose table already holds productname, batchno and trademark
            ' fails the create step and the first two ALTERs, then reaches this block, adds carry,
            ' and sets carry to '0' on all of its old rows.
            cmd = New OleDbCommand("alter table salegreenvegdetails add column carry text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set carry='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' From here, the numeric columns qty through entryno are declared decimal, while the
            ' name, date and label columns keep the text(225) type.
            cmd = New OleDbCommand("alter table salegreenvegdetails add column qty decimal", cnt)
            cmd.ExecuteNonQuery()
            ' The default is written as the quoted literal '0', the same form used for the text
            ' columns, and is applied to the decimal column that was just added.
            cmd = New OleDbCommand("update salegreenvegdetails set qty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetails add column weight decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set weight='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetails add column salerate decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set salerate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetails add column charge decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set charge='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetails add column amount decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set amount='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetails add column labouramt decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set labouramt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Each block names its own column and repeats the same four steps, so adding a new
            ' column means copying a whole block and changing both the ALTER and the UPDATE to the
            ' new name.
            cmd = New OleDbCommand("alter table salegreenvegdetails add column totalamtmid decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set totalamtmid='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetails add column disamt decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set disamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetails add column onamt decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set onamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetails add column taxamt decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set taxamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetails add column netrate decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set netrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetails add column netamt decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' entryno is decimal like the amount columns, while entrydate in the next block is
            ' text, so dates in this table are stored as strings whose default is '0'.
            cmd = New OleDbCommand("alter table salegreenvegdetails add column entryno decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetails add column entrydate text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set entrydate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' accountname, username and vanno follow the same text pattern with '0' as the
            ' default. Only the three head columns below use a different default.
            cmd = New OleDbCommand("alter table salegreenvegdetails add column accountname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetails add column username text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set username='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetails add column vanno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set vanno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The three head columns get a readable label as their default instead of '0'.
            ' Existing rows are filled with 'G.Exp', 'Labour' and 'Discount A/c'.
            cmd = New OleDbCommand("alter table salegreenvegdetails add column gexphead text(225)", cnt)
            cmd.ExecuteNonQuery()
            ' Only rows present when gexphead is first added receive 'G.Exp'. Rows inserted later
            ' get whatever their insert supplies, because this UPDATE never runs again once the
            ' column exists.
            cmd = New OleDbCommand("update salegreenvegdetails set gexphead='G.Exp'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetails add column labourhead text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set labourhead='Labour'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' This is the last column added to the sale table. Any column added here later should
            ' go after this block so the existing order of steps is kept.
            cmd = New OleDbCommand("alter table salegreenvegdetails add column disamthead text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetails set disamthead='Discount A/c'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Applies the same steps to salegreenvegdetailsreturn: the same column names, the same types
    ''' and the same defaults, in the same order. The two subs do not depend on each other, and
    ''' either one can run first.
    ''' </summary>
    Sub salegreenvegdetailsreturn()
        Try
            ' As with the sale table, this fails on any database that already has the return
            ' table, and the sub then moves on to adding columns.
            cmd = New OleDbCommand("create table salegreenvegdetailsreturn (productname text(225));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set productname='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' On a database where the create step above just succeeded, this and every later ALTER
            ' also succeed, so a fresh database gets all twenty-four columns in one call.
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column batchno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set batchno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column trademark text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set trademark='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column carry text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set carry='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The numeric block of the return table starts here and matches the sale table column
            ' for column, so rows can be compared field by field.
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column qty decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set qty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column weight decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set weight='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column salerate decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set salerate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column charge decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set charge='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column amount decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set amount='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column labouramt decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set labouramt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Example: if the return table stops at totalamtmid when this runs, this ALTER fails,
            ' the blocks before it also fail, and the work starts with disamt and continues to the
            ' end.
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column totalamtmid decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set totalamtmid='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column disamt decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set disamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column onamt decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set onamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column taxamt decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set taxamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column netrate decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set netrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column netamt decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' entryno is decimal here as well, matching the sale table's definition.
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column entryno decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column entrydate text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set entrydate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column accountname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Each block stands alone, so a failure adding username has no effect on the vanno and
            ' head columns that follow.
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column username text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set username='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column vanno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set vanno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The return table uses the same three head labels as the sale table, filled into its
            ' existing rows only when the column is first added.
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column gexphead text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set gexphead='G.Exp'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column labourhead text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set labourhead='Labour'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Adding disamthead is the last step of this sub. After it, every column the sale
            ' table has also exists in the return table, each with a default filled into its old
            ' rows.
            cmd = New OleDbCommand("alter table salegreenvegdetailsreturn add column disamthead text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenvegdetailsreturn set disamthead='Discount A/c'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

    End Sub

End Class
