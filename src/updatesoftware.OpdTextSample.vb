' Brings an Access database schema up to date through OleDb. One routine creates the opdtextsetup
' table and adds header columns h1 to h12 with default caption text. The other adds payment,
' registration and scheduling columns to sampleentry and fills most of them with zero. Both share
' the class's cmd, cnt and reader fields, so cnt must be an open connection before either is
' called. Each step sits in its own Try with an empty Catch, so a failed step is skipped silently
' and the next one still runs.
Imports System.Data.OleDb
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates opdtextsetup if needed, then adds each header column h1 to h12, writing a default
    ''' caption only in the step that added that column. The blocks must stay in this order, because
    ''' every later ALTER needs the table that the first block creates.
    ''' </summary>
    Sub opdtextseupform()
        Try
            ' If the table already exists, CREATE TABLE throws and the Catch skips this block's
            ' update. On a new table the update touches only rows already present, and a
            ' just-created table holds none.
            cmd = New OleDbCommand("create table opdtextsetup (h1 text(255));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdtextsetup set h1='header-1'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        ' The first block creates h1, so this ADD COLUMN fails whenever that block succeeded. 'Rx'
        ' is therefore written only when opdtextsetup already existed without an h1 column.
        Try
            cmd = New OleDbCommand("alter table opdtextsetup add column h1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' With no WHERE clause, the update sets h1 on every row in the table.
            cmd = New OleDbCommand("update opdtextsetup set h1='Rx'", cnt)
            cmd.ExecuteNonQuery()
            ' Closing reader comes after both commands, so any failure here lands in the same
            ' empty Catch and does not undo the column or the values already written.
            reader.Close()
        Catch ex As Exception

        End Try

        ' Each block from here on follows one pattern: add hN, and only if that succeeds, set hN
        ' on every row to its caption. If hN already exists, the ADD throws and the update is
        ' skipped, so the column keeps whatever text it holds.
        Try
            cmd = New OleDbCommand("alter table opdtextsetup add column h2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdtextsetup set h2='Temp'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table opdtextsetup add column h3 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdtextsetup set h3='Weight'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table opdtextsetup add column h4 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdtextsetup set h4='Pulse'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table opdtextsetup add column h5 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdtextsetup set h5='B.P.'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table opdtextsetup add column h6 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdtextsetup set h6='Height'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table opdtextsetup add column h7 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdtextsetup set h7='Blood Group'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table opdtextsetup add column h8 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdtextsetup set h8='BMI'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table opdtextsetup add column h9 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdtextsetup set h9='Pressure(mmHG)'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table opdtextsetup add column h10 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdtextsetup set h10='Resp (BMP)'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table opdtextsetup add column h11 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdtextsetup set h11='Waist(CMS.'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table opdtextsetup add column h12 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update opdtextsetup set h12='Hip(Cms.)'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Extends sampleentry one column at a time, each in its own Try, and backfills zero into most
    ''' new columns. A column that already exists makes ADD COLUMN throw and skips its update, so
    ''' values entered earlier survive a re-run.
    ''' </summary>
    Sub sampleentrysetup()
        Try
            cmd = New OleDbCommand("alter table sampleentry add column patientregno Number", cnt)
            cmd.ExecuteNonQuery()
            ' The concatenation yields the literal statement "update sampleentry set
            ' patientregno=0". It has no WHERE clause, so every existing row gets 0.
            cmd = New OleDbCommand("update sampleentry set patientregno=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table sampleentry add column username Text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' The same unquoted 0 is used for the Text(255) columns such as username, entrytime
            ' and nextdateon. These updates depend on the database accepting the number 0 into a
            ' text column, and if it refuses, the Catch leaves the column empty.
            cmd = New OleDbCommand("update sampleentry set username=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table sampleentry add column entrytime Text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update sampleentry set entrytime=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table sampleentry add column nextdateon Text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update sampleentry set nextdateon=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The two datetime columns get no backfill update, so rows that exist when
            ' nextdateshow and dateofbirth are added keep Null in them.
            cmd = New OleDbCommand("alter table sampleentry add column nextdateshow datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table sampleentry add column dateofbirth datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table sampleentry add column tokenon Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update sampleentry set tokenon=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table sampleentry add column drconsltant  text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update sampleentry set drconsltant=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table sampleentry add column manualregno  text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update sampleentry set manualregno=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' cashpay, otherpay, drdiscountper, drdiscountamt and regbillno are Number columns, so
            ' their backfilled 0 is a numeric zero for every existing row.
            cmd = New OleDbCommand("alter table sampleentry add column cashpay  Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update sampleentry set cashpay=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table sampleentry add column otherpay Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update sampleentry set otherpay=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table sampleentry add column otherpaytype  text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update sampleentry set otherpaytype=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table sampleentry add column drdiscountper  Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update sampleentry set drdiscountper=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table sampleentry add column drdiscountamt  Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update sampleentry set drdiscountamt=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' regbillno is the last column added. A new column can be appended as another block of
            ' this form, because each block touches only its own column and failing blocks do not
            ' stop the rest.
            cmd = New OleDbCommand("alter table sampleentry add column regbillno Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update sampleentry set regbillno=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub

End Class
