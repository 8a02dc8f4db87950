' Brings a database schema up to date through the shared connection cnt. It creates four tables
' (stockentry, dischargemedicine, opddetail and patinetprogress) and adds their columns one at a
' time. Each step runs in its own Try with an empty Catch, so a CREATE or ALTER that fails, for
' example because the table or column already exists, is skipped and the Sub carries on. This
' makes every Sub safe to call again on a database that is already complete. When a column is
' newly added, the UPDATE that follows fills every existing row with '0'; datetime columns get no
' UPDATE and stay Null. The class-level fields cmd and reader are reused by every step, and cnt
' must be open before any of these Subs runs.
Imports System.Data.OleDb
Imports System.Drawing.Bitmap
Imports System.Drawing.Image
Imports System.Math
Imports Microsoft.office.interop
Imports System.Drawing.Printing
Imports System.Net.Mail
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates stockentry with productname, then adds the remaining stock columns in the order
    ''' listed. Each ALTER and its matching UPDATE share one Try, so the fill only runs when the
    ''' column was really added. If cnt is not open, every ExecuteNonQuery throws, the Catch blocks
    ''' swallow it, and the Sub returns having changed nothing.
    ''' </summary>
    Sub openingstocksetup()
        Try
            ' If stockentry already exists this CREATE throws, so the UPDATE below is skipped. If
            ' the CREATE succeeds the table is new and empty, so the UPDATE changes no rows.
            cmd = New OleDbCommand("create table stockentry (productname text(255));", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update stockentry set productname='0'", cnt)
            cmd.ExecuteNonQuery()

        Catch ex As Exception

        End Try

        Try
            ' Example of the repeat-safe pattern: on the first run the ALTER adds serialno and the
            ' UPDATE sets it to 0 on all old rows. On a second run the ALTER throws because
            ' serialno exists, control jumps to the Catch, and existing serialno values are not
            ' reset to 0.
            cmd = New OleDbCommand("alter table stockentry add column serialno number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update stockentry set serialno='0'", cnt)
            cmd.ExecuteNonQuery()

            ' Closes the shared reader. It runs after the ALTER and UPDATE, so any exception it
            ' raises falls into the same empty Catch only after the column work is already done.
            reader.Close()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table stockentry add column batchno text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update stockentry set batchno='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            ' No UPDATE follows for expirydate, so rows that existed before the column was added
            ' hold Null here, not 0.
            cmd = New OleDbCommand("alter table stockentry add column expirydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table stockentry add column batchno text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update stockentry set batchno='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            ' oppqty and opploose are added as separate numeric columns, each starting at 0 on
            ' existing rows.
            cmd = New OleDbCommand("alter table stockentry add column oppqty number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update stockentry set oppqty='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table stockentry add column opploose number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update stockentry set opploose='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            ' Each of the rate columns in the following blocks (mrprate, salerate, traderate,
            ' purrate) is numeric and starts at 0 for old rows.
            cmd = New OleDbCommand("alter table stockentry add column mrprate number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update stockentry set mrprate='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table stockentry add column salerate number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update stockentry set salerate='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table stockentry add column traderate number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update stockentry set traderate='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table stockentry add column purrate number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update stockentry set purrate='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            ' scheme is a text column, so its fill value '0' is stored as the text "0".
            cmd = New OleDbCommand("alter table stockentry add column scheme text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update stockentry set scheme='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table stockentry add column disper number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update stockentry set disper='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            cmd = New OleDbCommand("alter table stockentry add column batchmfgname text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update stockentry set batchmfgname='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try
        Try
            ' totalstock is only added and zeroed here. Nothing in this file derives it from
            ' oppqty, opploose or the rates.
            cmd = New OleDbCommand("alter table stockentry add column totalstock number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update stockentry set totalstock='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            ' stockvalue, like totalstock, is set to 0 here and not calculated from other columns.
            cmd = New OleDbCommand("alter table stockentry add column stockvalue number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update stockentry set stockvalue='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            ' batchbarcode is text(255) and, like batchno, receives the text "0" on existing rows.
            cmd = New OleDbCommand("alter table stockentry add column batchbarcode text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update stockentry set batchbarcode='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            ' netsalerate, netpurrate and costrate are the last numeric columns added. They follow
            ' the same add-then-zero pattern, so a failure in one leaves the later ones
            ' unaffected.
            cmd = New OleDbCommand("alter table stockentry add column netsalerate number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update stockentry set netsalerate='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            cmd = New OleDbCommand("alter table stockentry add column netpurrate number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update stockentry set netpurrate='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            cmd = New OleDbCommand("alter table stockentry add column costrate number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update stockentry set costrate='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Creates dischargemedicine keyed by medicinename and adds its columns with the same
    ''' one-Try-per-column pattern as openingstocksetup. Each step is independent, so running it on
    ''' a partly built table adds only the columns that are still absent.
    ''' </summary>
    Sub dischargemedicine()
        Try
            ' As with stockentry, the UPDATE after a successful CREATE acts on an empty table, and
            ' an existing table makes the CREATE throw and skips it.
            cmd = New OleDbCommand("create table dischargemedicine (medicinename text(255));", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update dischargemedicine set medicinename='0'", cnt)
            cmd.ExecuteNonQuery()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table dischargemedicine add column days text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update dischargemedicine set days='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            ' The column is created under the name meedicinetime exactly as written. Any query
            ' reading this table must use the same spelling.
            cmd = New OleDbCommand("alter table dischargemedicine add column meedicinetime text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update dischargemedicine set meedicinetime='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            cmd = New OleDbCommand("alter table dischargemedicine add column dose text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update dischargemedicine set dose='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            ' regno and dischargeno are numeric columns, so the text literal '0' must convert to a
            ' number for the fill to succeed. If the UPDATE fails, the column stays added but
            ' unfilled, since the ALTER has already run.
            cmd = New OleDbCommand("alter table dischargemedicine add column regno number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update dischargemedicine set regno='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            cmd = New OleDbCommand("alter table dischargemedicine add column dischargeno number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update dischargemedicine set dischargeno='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table dischargemedicine add column patientname text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update dischargemedicine set patientname='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            ' entrydate has no fill step, so older rows keep Null in it.
            cmd = New OleDbCommand("alter table dischargemedicine add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table dischargemedicine add column doctorname text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update dischargemedicine set doctorname='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            ' usetime is the last column added to dischargemedicine. Its UPDATE sets "0" on every
            ' existing row only in the run that adds it.
            cmd = New OleDbCommand("alter table dischargemedicine add column usetime text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update dischargemedicine set usetime='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Builds opddetail with the same column set as dischargemedicine, except that reegno and opdno
    ''' take the place of regno and dischargeno. The columns are added through the same repeat-safe
    ''' steps.
    ''' </summary>
    Sub opddetails()
        Try
            cmd = New OleDbCommand("create table opddetail (medicinename text(255));", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update opddetail set medicinename='0'", cnt)
            cmd.ExecuteNonQuery()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table opddetail add column days text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update opddetail set days='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table opddetail add column meedicinetime text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update opddetail set meedicinetime='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            cmd = New OleDbCommand("alter table opddetail add column dose text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update opddetail set dose='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            ' The column is named reegno here, while dischargemedicine and patinetprogress use
            ' regno. Code joining these tables must match each name exactly.
            cmd = New OleDbCommand("alter table opddetail add column reegno number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update opddetail set reegno='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            ' opdno is the numeric counterpart of dischargeno in dischargemedicine and is zeroed
            ' on existing rows when added.
            cmd = New OleDbCommand("alter table opddetail add column opdno number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update opddetail set opdno='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table opddetail add column patientname text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update opddetail set patientname='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            ' As in dischargemedicine, entrydate is added without a fill and stays Null on older
            ' rows.
            cmd = New OleDbCommand("alter table opddetail add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table opddetail add column doctorname text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update opddetail set doctorname='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            ' Final step for opddetail. A failure here affects only usetime, because the earlier
            ' columns were committed by their own statements.
            cmd = New OleDbCommand("alter table opddetail add column usetime text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update opddetail set usetime='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Creates patinetprogress and adds its columns. These ALTER statements use ADD without the
    ''' COLUMN keyword, unlike the other Subs.
    ''' </summary>
    Sub progressreportentry()
        Try
            ' The table is created with entryno as its first column, so the later attempt to add
            ' entryno finds it already present.
            cmd = New OleDbCommand("create table patinetprogress (entryno number);", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update patinetprogress set entryno='0'", cnt)
            cmd.ExecuteNonQuery()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table patinetprogress add entryno number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update patinetprogress set entryno='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            ' entrydate gets no UPDATE, so existing progress rows keep Null in it.
            cmd = New OleDbCommand("alter table patinetprogress add entrydate datetime", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table patinetprogress add doctorname text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update patinetprogress set doctorname='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try


        Try
            ' progresstime is stored as text(255), not datetime, and is filled with the text "0"
            ' on old rows.
            cmd = New OleDbCommand("alter table patinetprogress add progresstime text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update patinetprogress set progresstime='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table patinetprogress add remarks text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update patinetprogress set remarks='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try

        Try
            ' regno is the last numeric column. It is zeroed only in the run that adds it, and
            ' later runs leave stored values untouched.
            cmd = New OleDbCommand("alter table patinetprogress add regno number", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update patinetprogress set regno='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()

        Catch ex As Exception

        End Try
    End Sub

End Class
