' Brings an OLE DB database up to the layout that three tables need: advicemedicineqty,
' opdadvicemedicineauto and saleentryoptical, one method for each. Each method first tries to
' create its table with a single column. It then tries to add each remaining column with ALTER
' TABLE, and after each column that is added it runs an UPDATE that gives every existing row a
' default. Every step has its own Try block with an empty Catch, so a step that fails because the
' table or column already exists is skipped and later steps still run, and the methods can be run
' again on a database that is already upgraded. All three use the shared class fields cmd, cnt and
' reader, and cnt must be an open connection first, otherwise every step throws and nothing
' changes.
Imports System.Data.OleDb
Imports System.IO.Ports
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gives advicemedicineqty the text(255) columns qtyname, medicinename, autouse and entrytype.
    ''' Rows that existed before a column was added get '0' in that column, except entrytype, which
    ''' gets 'MED'.
    ''' </summary>
    Public Sub advicemedicineqtysetup()
        Try
            ' On a new database this creates the table. If the table already exists, CREATE TABLE
            ' throws and the Catch also skips the UPDATE below it.
            cmd = New OleDbCommand("create table advicemedicineqty (qtyname text(255));", cnt) : cmd.ExecuteNonQuery()
            ' The table was just created and has no rows yet, so this UPDATE changes no data.
            cmd = New OleDbCommand("update advicemedicineqty set qtyname='0'", cnt) : cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' qtyname already exists whenever the CREATE above succeeded or an earlier run added
            ' it, so this ALTER throws and the error is swallowed. It adds the column only to an
            ' advicemedicineqty table that exists without it.
            cmd = New OleDbCommand("alter table advicemedicineqty add column qtyname text(255)", cnt) : cmd.ExecuteNonQuery()
            ' The UPDATE runs only when the ALTER succeeded, because an exception there jumps
            ' straight to Catch. reader.Close() comes after ExecuteNonQuery, so the default is
            ' already written whatever Close does.
            cmd = New OleDbCommand("update advicemedicineqty set qtyname='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table advicemedicineqty add column medicinename text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update advicemedicineqty set medicinename='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table advicemedicineqty add column autouse text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update advicemedicineqty set autouse='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table advicemedicineqty add column entrytype text(255)", cnt) : cmd.ExecuteNonQuery()
            ' Rows written before entrytype existed are marked 'MED' rather than '0'.
            cmd = New OleDbCommand("update advicemedicineqty set entrytype='MED'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds opdadvicemedicineauto with medicinework from the CREATE, then adds medicinename,
    ''' daysname, usename, qtyname, dosename, usetime and entrytype with separate ALTERs, all as
    ''' text(255). Each block is independent, so when one ALTER fails, the ones after it are still
    ''' tried.
    ''' </summary>
    Public Sub opdadvicemedicineautosetup()
        Try
            cmd = New OleDbCommand("create table opdadvicemedicineauto (medicinework text(255));", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdadvicemedicineauto set medicinework='0'", cnt) : cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' Same pattern as above: the ALTER throws if the column is present, and the UPDATE
            ' then never runs, so values already stored are not overwritten with '0'.
            cmd = New OleDbCommand("alter table opdadvicemedicineauto add column medicinename text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdadvicemedicineauto set medicinename='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table opdadvicemedicineauto add column daysname text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdadvicemedicineauto set daysname='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table opdadvicemedicineauto add column usename text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdadvicemedicineauto set usename='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table opdadvicemedicineauto add column qtyname text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdadvicemedicineauto set qtyname='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table opdadvicemedicineauto add column dosename text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdadvicemedicineauto set dosename='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table opdadvicemedicineauto add column usetime text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdadvicemedicineauto set usetime='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table opdadvicemedicineauto add column entrytype text(255)", cnt) : cmd.ExecuteNonQuery()
            ' As in advicemedicineqty, rows that predate entrytype default to 'MED'.
            cmd = New OleDbCommand("update opdadvicemedicineauto set entrytype='MED'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Lays out saleentryoptical with three kinds of column. Numeric columns hold entry, token,
    ''' registration and amount fields. Datetime columns hold invdate, orderdate and deliverydate.
    ''' Text columns hold patient details, the sph, cyl and axis values for right eye, left eye and
    ''' add, the user name, the entry time and the online receipt type.
    ''' </summary>
    Public Sub opticalsaleentrysetup()
        Try
            cmd = New OleDbCommand("create table saleentryoptical (entryno number);", cnt) : cmd.ExecuteNonQuery()
            ' The new table contains only entryno and has no rows, so this UPDATE affects nothing.
            cmd = New OleDbCommand("update saleentryoptical set entryno='0'", cnt) : cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' entryno already exists whenever the CREATE above succeeded, and on every rerun, so
            ' this ALTER throws and is skipped. It adds entryno only to a saleentryoptical table
            ' that exists without it.
            cmd = New OleDbCommand("alter table saleentryoptical add column entryno number", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set entryno='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column tokenno number", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set tokenno='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column invdate datetime", cnt) : cmd.ExecuteNonQuery()
            ' invdate is a datetime column, but the default is the string '0'. Whether the
            ' provider accepts that conversion decides if existing rows get a value. If the UPDATE
            ' is rejected, the error is swallowed and the column added by the ALTER stays.
            cmd = New OleDbCommand("update saleentryoptical set invdate='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column regno number", cnt) : cmd.ExecuteNonQuery()
            ' Numeric columns also receive the quoted '0'. If that UPDATE throws, the column still
            ' remains, but existing rows do not get the '0' default.
            cmd = New OleDbCommand("update saleentryoptical set regno='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column regbillno number", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set regbillno='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' The patient name, address and mobile number are text(255), so the mobile number is
            ' stored as text, not as a number.
            cmd = New OleDbCommand("alter table saleentryoptical add column patientname text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set patientname='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column patientaddress text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set patientaddress='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column patientmobno text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set patientmobno='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column orderdate datetime", cnt) : cmd.ExecuteNonQuery()
            ' orderdate and deliverydate follow the same datetime-with-'0' pattern as invdate.
            cmd = New OleDbCommand("update saleentryoptical set orderdate='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column deliverydate datetime", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set deliverydate='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' The sph, cyl and axis values for each eye and for add are text(255) rather than
            ' number, so any string is stored as given, and rows that predate a column hold '0'.
            cmd = New OleDbCommand("alter table saleentryoptical add column sphrighteye text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set sphrighteye='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column sphlefteye text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set sphlefteye='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column sphadd text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set sphadd='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column cylrighteye text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set cylrighteye='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column cyllefteye text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set cyllefteye='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column cyladd text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set cyladd='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column axisrighteye text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set axisrighteye='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column axislefteye text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set axislefteye='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column axisadd text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set axisadd='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' framerate, lensrate, totalamt and advamt are numeric, and rows that predate each
            ' column start at '0' when the UPDATE is accepted.
            cmd = New OleDbCommand("alter table saleentryoptical add column framerate number", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set framerate='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column lensrate number", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set lensrate='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column totalamt number", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set totalamt='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column advamt number", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set advamt='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' regbillno was already attempted earlier in this method, so if that attempt
            ' succeeded, this ALTER meets an existing column and throws, and its UPDATE never
            ' runs. It adds the column only if the earlier ALTER failed.
            cmd = New OleDbCommand("alter table saleentryoptical add column regbillno number", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set regbillno='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' username is given '0' for rows that predate it, like the other text columns.
            cmd = New OleDbCommand("alter table saleentryoptical add column username text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set username='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' entrytime is text(255), not datetime, so the time is kept as a string apart from
            ' invdate.
            cmd = New OleDbCommand("alter table saleentryoptical add column entrytime text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set entrytime='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Received money is split into the numeric columns cashrec and onlinerec, with
            ' onlinerectype held as text next to onlinerec.
            cmd = New OleDbCommand("alter table saleentryoptical add column cashrec number", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set cashrec='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column onlinerec number", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set onlinerec='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentryoptical add column onlinerectype text(255)", cnt) : cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryoptical set onlinerectype='0'", cnt) : cmd.ExecuteNonQuery() : reader.Close()
        Catch ex As Exception
        End Try

    End Sub

End Class
