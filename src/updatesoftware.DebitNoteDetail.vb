' Brings the debitnoteentrydetail table to the layout the debit note save writes into, by creating
' it with a single column and then adding each further column in turn. Every step sits in its own
' Try with an empty Catch, so a step that throws, as when the table or column already exists, is
' passed over and the next step still runs; calling the method again on a database that already
' has some or all columns is therefore harmless to the steps after it. After most new columns an
' update fills that column on rows already present. All commands go through cmd on the connection
' cnt, which must already be open.
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The alters append columns in the order listed, and debitnoteentry's save inserts into this
    ''' table by position with no column list, so on a table built here its 33 values land in
    ''' sequence: row cell 23 (the line number) into ascno, cells 0, 1 and 2 into productname,
    ''' batchno and mrprate, the header's entry no, date, name and series into entryno through
    ''' seriesname, cell 27 ("RETURN") into returnmode and 'DEBITNOTE' into entrytype; adding,
    ''' dropping or reordering a step shifts every later value.
    ''' </summary>
    Sub debitnoteentrydetailsetup()
        Try
            cmd = New OleDb.OleDbCommand("create table debitnoteentrydetail (ascno number);", cnt)
            cmd.ExecuteNonQuery()
            ' On a freshly created table this update touches no rows, and if the create throws
            ' because the table exists the update is skipped too, since both share one Try.
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' When the table was just created above, ascno already exists, so this alter throws
            ' and its backfill is skipped; it only adds ascno to an older table that lacked it.
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column ascno number", cnt)
            cmd.ExecuteNonQuery()
            ' Each backfill runs only when the alter just before it succeeded, that is when the
            ' column is new, so values in a column that already existed are never overwritten.
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Text columns get the text '0' as their filler on older rows, the same as the number
            ' columns.
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column productname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set productname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column batchno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set batchno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' mrprate takes cell 2 and purrate takes cell 3, the rate the product line chose,
            ' which is the batch's stockentry purrate when one is found.
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column mrprate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set mrprate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column purrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set purrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' saleqty takes the quantity typed for the line (cell 4), and salefree takes cell 5,
            ' which the product line always sets to 0.
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column saleqty number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set saleqty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column salefree number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set salefree='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column disper1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set disper1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column disamt1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set disamt1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' amount is rate times quantity before discount; for example, rate 50 and quantity 4
            ' give amount 200, and at 10% disper1 the save puts 20 into totaldis and 180 into
            ' onamt.
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column amount number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set amount='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column totaldis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column onamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set onamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Continuing the example, at 12% gstper the gstamt is 180 × 12 / 100 = 21.6, giving
            ' netamt 201.6 and a netrate of 201.6 / 4 = 50.4.
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column gstper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set gstper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' expirydate gets no backfill, so rows older than the column keep Null there.
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column expirydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column netrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set netrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column netamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' cessper and cessamt receive cells 17 and 18, which the product line sets to 0.
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column cessper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set cessper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column cessamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set cessamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' procode and accountcode take cells 19 and 20, both 0 on lines added by the product
            ' entry.
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column procode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set procode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column accountcode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set accountcode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' entryno ties each detail row to its debitnoteentry header, since the save writes the
            ' same txtentryno value into both; rows that predate this column get 0.
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' invdate, like expirydate, has no backfill and stays Null on older rows; the save
            ' fills it with the header's date text.
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column invdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' accountname and seriesname carry the header's account name and manual series number
            ' onto every line of the note.
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column seriesname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set seriesname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' pack2 receives cell 24, which the product line sets to 1, and totalloose receives
            ' cell 11, the quantity again.
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column pack2 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set pack2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column totalloose number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set totalloose='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' netpurrate and salerate take cells 25 and 26, which the product line both fills with
            ' the same purchase rate as purrate.
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column netpurrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set netpurrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column salerate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set salerate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' On a table built here, itemscheme and actualrate get the insert's literal '0' and 0
            ' rather than row values.
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column itemscheme text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set itemscheme='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column actualrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set actualrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' returnmode is the one place the save writes the line's "RETURN" tag; rows that
            ' predate the column get '0' instead.
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column returnmode text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set returnmode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Unlike the other backfills, entrytype gives older rows the label 'DEBIT NOTE'
            ' instead of '0'.
            cmd = New OleDb.OleDbCommand("alter table debitnoteentrydetail add column entrytype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update debitnoteentrydetail set entrytype='DEBIT NOTE'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub

End Class
