' Brings the creditnotedetail table of an OleDb database up to the column layout that the credit
' note code reads and writes, creating the table if it is absent and adding each missing column.
' creditnotedetailsetup runs every schema step through the form's shared connection cnt and
' command cmd. Each step sits in its own Try whose exception is discarded, so a step that fails,
' usually because the table or column already exists, is skipped and the next step still runs.
' Within a step, the backfill update runs only after its alter succeeded, so stored rows get '0'
' only in columns that were just created. Every step begins with a create or alter that throws
' when its target already exists, so a second run leaves the table unchanged.
Imports System.Data.OleDb
Imports System.Drawing.Imaging
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' cnt must be open before this is called. ExecuteNonQuery throws on a closed connection, and
    ''' because every Try swallows that, each step would then silently do nothing and the table
    ''' would keep its old layout.
    ''' </summary>
    Sub creditnotedetailsetup()
        Try
            ' The table is created with only ascno so that the rest of the method can grow it one
            ' column at a time, and a new database and an old one end with the same columns. When
            ' the table already exists, this throws and the update below is skipped.
            cmd = New OleDbCommand("create table creditnotedetail (ascno number);", cnt)
            cmd.ExecuteNonQuery()
            ' This runs only when the create just succeeded, so the table is empty and the update
            ' changes no rows.
            cmd = New OleDbCommand("update creditnotedetail set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' This covers a table that was made before ascno existed. On a table created just
            ' above, this alter fails because ascno is already there. On an older table, it adds
            ' ascno and the update sets it to '0' in every stored row.
            cmd = New OleDbCommand("alter table creditnotedetail add column ascno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            ' This is reached only after both commands succeeded, so anything thrown here is
            ' caught after the column and its backfill are already in place.
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Text columns are backfilled with the string '0' instead of being left null. For
            ' example, a row saved before this step gets productname '0' the first time the column
            ' is added.
            cmd = New OleDbCommand("alter table creditnotedetail add column productname text(255)", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set productname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column batchno text(255)", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set batchno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Number columns get the same quoted '0' as the text columns. Turning that literal
            ' into a value for the numeric column is left to the database engine.
            cmd = New OleDbCommand("alter table creditnotedetail add column mrprate number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set mrprate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column salerate number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set salerate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column saleqty number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set saleqty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column salefree number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set salefree='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column disper1 number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set disper1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column disamt1 number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set disamt1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' amount, totaldis and onamt follow the same pattern: an old row ends up with 0 in
            ' each one, not null, so sums over old rows still get numbers.
            cmd = New OleDbCommand("alter table creditnotedetail add column amount number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set amount='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column totaldis number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column onamt number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set onamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column gstper number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set gstper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column gstamt number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column gstamt number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' This date column has no backfill, unlike the columns above, so rows stored before it
            ' was added keep a null expirydate.
            cmd = New OleDbCommand("alter table creditnotedetail add column expirydate datetime", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column netrate number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set netrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column netamt number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column cessper number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set cessper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column cessamt number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set cessamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' procode and accountcode hold numbers, so older rows get 0 in both. The same holds
            ' for every numeric column added here.
            cmd = New OleDbCommand("alter table creditnotedetail add column procode number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set procode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column accountcode number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set accountcode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Every row stored before entryno existed receives the same value 0, so those rows
            ' cannot be told apart by entryno alone.
            cmd = New OleDbCommand("alter table creditnotedetail add column entryno number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Like expirydate, invdate is added without an update, so older rows read back null
            ' for it.
            cmd = New OleDbCommand("alter table creditnotedetail add column invdate datetime", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' accountname and seriesname are text columns, so older rows get the string '0' in
            ' them, not an empty or null value.
            cmd = New OleDbCommand("alter table creditnotedetail add column accountname text(255)", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column seriesname text(255)", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set seriesname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column pack2 number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set pack2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column totalloose number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set totalloose='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column netpurrate number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set netpurrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column purrate number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set purrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column itemscheme text(255)", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set itemscheme='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table creditnotedetail add column actualrate number", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set actualrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' returnmode is backfilled to '0' on old rows, so any code that branches on it sees
            ' '0' for rows saved before this column existed.
            cmd = New OleDbCommand("alter table creditnotedetail add column returnmode text(255)", cnt)

            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update creditnotedetail set returnmode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        ' The point-of-sale credit note writes a sale line's three last values too, and its
        ' update and the credit note list read itemnotes.
        For Each c In {"itemnotes2 text(255)", "itemwiseprofit number", "godownbranch text(255)", "itemnotes text(255)"}
            ' Each column has its own Try, so a column that already exists does not stop the ones
            ' after it from being added. These four get no backfill, so old rows hold null in
            ' them.
            Try
                ' The entry supplies both the name and the type. For example, "itemnotes2
                ' text(255)" yields "alter table creditnotedetail add column itemnotes2
                ' text(255)".
                cmd = New OleDbCommand("alter table creditnotedetail add column " & c, cnt)
                cmd.ExecuteNonQuery()
            Catch ex As Exception
            End Try
        Next
    End Sub

End Class
