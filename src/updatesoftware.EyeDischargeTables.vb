' Brings an existing database up to the layout of two tables by running schema statements through
' the shared cmd field on the connection in cnt, which must be open before either method is
' called. Each statement pair sits in its own Try with an empty Catch, so any failure is swallowed
' and the next block still runs. Failures include a table or column that already exists. So both
' methods can run on every start: on an up-to-date database every statement fails quietly and
' nothing changes. The two methods touch different tables and share only cmd, cnt and reader, so
' either may run first.
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Drawing.Color
Imports System.Drawing.Printing
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates the dischargesummaryeye table if it is missing, then adds its columns one by one.
    ''' Each newly added column gets the value '0' in every row already present.
    ''' </summary>
    Sub dischargesummaryeye()
        Try
            ' The table is created with only entryno. If it already exists, the statement throws,
            ' the Catch discards the error and the update below is skipped.
            cmd = New OleDbCommand("create table dischargesummaryeye (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            ' This runs only right after a successful create, so the table is still empty and no
            ' rows change.
            cmd = New OleDbCommand("update dischargesummaryeye set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        ' On a fresh table this add fails because the create above already made entryno, so the
        ' block is skipped. It only takes effect on a table that exists without that column.
        Try
            cmd = New OleDbCommand("alter table dischargesummaryeye add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            ' The fill with '0' follows the add inside the same Try, so it runs only in the run
            ' that adds the column. On later runs the add throws first, and rows saved since then
            ' keep their values.
            cmd = New OleDbCommand("update dischargesummaryeye set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            ' Any exception from this line is caught by the same empty Catch, so it cannot stop
            ' the remaining blocks.
            reader.Close()
        Catch ex As Exception
        End Try
        ' entrydate is a datetime column, yet it is filled with the string '0' like the text
        ' columns. If that update throws, the column stays added and only the rest of this block
        ' is skipped.
        Try
            cmd = New OleDbCommand("alter table dischargesummaryeye add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummaryeye set entrydate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' From here most blocks add text(255) columns, which hold at most 255 characters each.
        Try
            cmd = New OleDbCommand("alter table dischargesummaryeye add column regno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummaryeye set regno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dischargesummaryeye add column regbillno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummaryeye set regbillno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' Column names such as rightteye and leftteye are used exactly as written, so any query on
        ' this table must spell them the same way.
        Try
            cmd = New OleDbCommand("alter table dischargesummaryeye add column rightteye text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummaryeye set rightteye='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dischargesummaryeye add column leftteye text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummaryeye set leftteye='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dischargesummaryeye add column operationnotes text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummaryeye set operationnotes='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dischargesummaryeye add column typeofsurgery text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummaryeye set typeofsurgery='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' dateofsurgery is text(255), not datetime, so it keeps whatever string is written into
        ' it.
        Try
            cmd = New OleDbCommand("alter table dischargesummaryeye add column dateofsurgery text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummaryeye set dateofsurgery='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dischargesummaryeye add column eyenotes text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummaryeye set eyenotes='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dischargesummaryeye add column dischargenotes text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummaryeye set dischargenotes='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' Each block stands alone. A failure in one leaves the earlier columns added and still
        ' lets the later ones be tried, so a partial run is completed on the next call.
        Try
            cmd = New OleDbCommand("alter table dischargesummaryeye add column visiulability text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummaryeye set visiulability='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dischargesummaryeye add column pinhold text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummaryeye set pinhold='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dischargesummaryeye add column postoperativesys text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummaryeye set postoperativesys='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dischargesummaryeye add column followup text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummaryeye set followup='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dischargesummaryeye add column firstreview text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummaryeye set firstreview='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' To add a column later, append one more block of the same shape at the end. Keeping the
        ' add and its fill in their own Try means the fill runs only when that column is new.
        Try
            cmd = New OleDbCommand("alter table dischargesummaryeye add column secondreview text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummaryeye set secondreview='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same pattern as dischargesummaryeye, for a table whose SQL name,
    ''' dischargesummarydetailseye, differs from this method's name. Only the name in the SQL is
    ''' created and altered.
    ''' </summary>
    Sub dischargesummarydetaileye()
        Try
            ' If the table already exists, this fails and, as in the other method, no rows are
            ' reset.
            cmd = New OleDbCommand("create table dischargesummarydetailseye (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummarydetailseye set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' This is skipped after a fresh create for the same reason as the entryno add above.
            cmd = New OleDbCommand("alter table dischargesummarydetailseye add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummarydetailseye set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dischargesummarydetailseye add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummarydetailseye set entrydate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dischargesummarydetailseye add column regno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummarydetailseye set regno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dischargesummarydetailseye add column regbillno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummarydetailseye set regbillno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' productname is added and filled like the other text columns. Its fill runs only in
            ' the call that creates the column.
            cmd = New OleDbCommand("alter table dischargesummarydetailseye add column productname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummarydetailseye set productname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' noofdays is stored as text(255), so any arithmetic on it needs a conversion by
            ' whatever code reads the column.
            cmd = New OleDbCommand("alter table dischargesummarydetailseye add column noofdays text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummarydetailseye set noofdays='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' fromdate, and todate below, are datetime columns filled with '0' like entrydate. If
            ' that fill throws, the column remains and the block ends there.
            cmd = New OleDbCommand("alter table dischargesummarydetailseye add column fromdate datetime", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummarydetailseye set fromdate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dischargesummarydetailseye add column todate datetime", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummarydetailseye set todate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' week1 through week7 are seven separate text columns, each added and filled in its
            ' own block. A failure on one does not stop the others.
            cmd = New OleDbCommand("alter table dischargesummarydetailseye add column week1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummarydetailseye set week1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dischargesummarydetailseye add column week2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummarydetailseye set week2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dischargesummarydetailseye add column week3 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummarydetailseye set week3='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dischargesummarydetailseye add column week4 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummarydetailseye set week4='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dischargesummarydetailseye add column week5 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummarydetailseye set week5='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dischargesummarydetailseye add column week6 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummarydetailseye set week6='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dischargesummarydetailseye add column week7 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummarydetailseye set week7='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' usetype follows the week columns, but column order has no effect on the fills, since
            ' each one names its column.
            cmd = New OleDbCommand("alter table dischargesummarydetailseye add column usetype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummarydetailseye set usetype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' timetable is the last column added. Because no block checks the schema beforehand, a
        ' repeat call costs one failed statement per block but changes no data.
        Try
            cmd = New OleDbCommand("alter table dischargesummarydetailseye add column timetable text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargesummarydetailseye set timetable='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
