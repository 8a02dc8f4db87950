' Brings four tables in the OLE DB database on the shared connection cnt up to an expected set of
' columns, so the routines can run against either a new database or an older one missing some
' columns. Each method first tries to create its table with one column, then tries to add every
' further column one at a time, each step in its own Try whose exception is discarded. A failing
' step, such as creating a table that already exists or adding a column that is already present,
' ends only its own block, so later columns are still attempted. The class fields cmd, cnt and
' reader are reused by every block. cnt must already be open, or every command throws and each
' block is silently skipped.
Partial Public Class updatesoftware
    Inherits Form

    ''' <summary>
    ''' Shapes creditnotedetailest by adding one column per Try block, in file order. The method can
    ''' be called repeatedly: after the first successful run, every create and alter throws and
    ''' nothing is changed.
    ''' </summary>
    Public Sub creditnotedetailsetupest()
        Try
            ' Creates the table with only ascno; the remaining columns come from the alter blocks
            ' below. If the table already exists, this throws and the rest of this block is
            ' skipped.
            cmd = New OleDb.OleDbCommand("create table creditnotedetailest (ascno number);", cnt)
            cmd.ExecuteNonQuery()
            ' On a freshly created table this update finds no rows to change. When the table
            ' already existed, the create above threw first, so this line never runs and existing
            ' ascno values are kept.
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        ' Handles a table that exists but lacks ascno: the alter succeeds and the update sets
        ' ascno to zero on every existing row. When ascno already exists, including just after the
        ' create above, the alter throws and the update is skipped.
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column ascno number", cnt)
            cmd.ExecuteNonQuery()
            ' The backfill sits in the same Try as the alter, so it runs only when the column was
            ' just added. Existing data is therefore zeroed once, never on later runs.
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            ' Runs after both commands, so the new column and its backfill are already applied
            ' whether or not this close succeeds.
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Text columns get the character 0 as their placeholder. Code reading productname on
            ' older rows sees "0", not an empty string or null.
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column productname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set productname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column batchno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set batchno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
 
        Try
            ' Example: a table holding three rows gains mrprate, and the update sets all three to
            ' 0. On the next run, the alter throws because mrprate exists, so rates entered in the
            ' meantime are left untouched.
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column mrprate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set mrprate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column salerate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set salerate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column saleqty number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set saleqty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column salefree number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set salefree='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' disper1 and disamt1 are added as separate numeric columns, each backfilled with zero
            ' on its own.
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column disper1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set disper1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column disamt1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set disamt1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column amount number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set amount='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Each numeric column is declared with Jet's number type. The quoted '0' in the update
            ' is the same literal used for the text columns.
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column totaldis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column onamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set onamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column gstper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set gstper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Datetime columns get no backfill, so rows that existed before this column was added
            ' hold null in expirydate.
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column expirydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column netrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set netrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column netamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column cessper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set cessper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column cessamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set cessamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' procode and accountcode default to 0 on old rows. Lookups that join on these codes
            ' will find 0 rather than null for those rows.
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column procode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set procode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column accountcode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set accountcode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' invdate, like expirydate, is added without a default, so pre-existing rows keep a
            ' null invoice date.
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column invdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' accountname is stored as text in this detail table alongside the numeric
            ' accountcode. Each is backfilled independently, with "0" and 0 respectively.
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column seriesname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set seriesname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' pack2 and totalloose are numeric and start at zero on older rows. Every block
            ' follows the same pattern, so adding a column means copying one Try block and
            ' changing the name and type.
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column pack2 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set pack2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column totalloose number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set totalloose='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column netpurrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set netpurrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column purrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set purrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column itemscheme text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set itemscheme='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column actualrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set actualrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' This is the last column added here. A new column should be appended as another block
            ' after this one, since each block is independent of the others.
            cmd = New OleDb.OleDbCommand("alter table creditnotedetailest add column returnmode text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update creditnotedetailest set returnmode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Shapes accountotherinfo in the same create-then-alter pattern. The monetary and percentage
    ''' columns here use decimal rather than number.
    ''' </summary>
    Public Sub accountotherinfo()
        Try
            ' If the table already exists, this create fails and the whole Try, including its
            ' update, is skipped.
            cmd = New OleDb.OleDbCommand("create table accountotherinfo (accountname text(255));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accountotherinfo set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' Adds accountname only to an existing table that lacks it. When the create above has
            ' just succeeded, this alter throws because the column already exists.
            cmd = New OleDb.OleDbCommand("alter table accountotherinfo add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accountotherinfo set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountotherinfo add column accountgroup text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accountotherinfo set accountgroup='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' saledisper through companyprofitper are decimal columns, each set to zero on
            ' existing rows only when the column is first added.
            cmd = New OleDb.OleDbCommand("alter table accountotherinfo add column saledisper decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accountotherinfo set saledisper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountotherinfo add column saledisamt decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accountotherinfo set saledisamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountotherinfo add column purdisper decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accountotherinfo set purdisper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountotherinfo add column purdisamt decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accountotherinfo set purdisamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' The column names salefrieghtamt and purfrieghtamt are used exactly as spelled. Any
            ' query reading them must use the same spelling.
            cmd = New OleDb.OleDbCommand("alter table accountotherinfo add column salefrieghtamt decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accountotherinfo set salefrieghtamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table accountotherinfo add column purfrieghtamt decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accountotherinfo set purfrieghtamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' companyprofitper is the final column added to this table.
            cmd = New OleDb.OleDbCommand("alter table accountotherinfo add column companyprofitper decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accountotherinfo set companyprofitper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shapes reportrefrenceno with a decimal refno and a datetime refdate.
    ''' </summary>
    Public Sub reportrefrenceno()
        Try
            ' Creates the table with refno only. refdate is added by the last block, so a new
            ' table ends up with both columns.
            cmd = New OleDb.OleDbCommand("create table reportrefrenceno (refno decimal);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update reportrefrenceno set refno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table reportrefrenceno add column refno decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update opd reportrefrenceno refno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' refdate is added without a backfill, so rows already in the table keep a null date.
            cmd = New OleDb.OleDbCommand("alter table reportrefrenceno add column refdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Shapes recentfilereport, which holds a single text column, filename.
    ''' </summary>
    Public Sub recentfilereport()
        Try
            ' A freshly created table is empty, so the following update changes nothing. An
            ' existing table makes the create throw and skips the update.
            cmd = New OleDb.OleDbCommand("create table recentfilereport (filename text(255));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update recentfilereport set filename='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' Adds filename to an existing table that lacks it, filling every current row with
            ' "0". When the column is already present, the alter throws and rows keep their stored
            ' names.
            cmd = New OleDb.OleDbCommand("alter table recentfilereport add column filename text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update recentfilereport set filename='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

    End Sub
End Class
