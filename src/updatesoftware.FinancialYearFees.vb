' Two setup routines bring an OleDb database's schema up to date through the shared connection cnt
' and the command field cmd: one for financial-year start and end dates, one for fee setup. Each
' step creates a table or adds a column, then writes a default value, so running again on an
' updated database only raises exceptions that are caught.
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Net.Mail
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each step has its own Try, so a failure such as an existing table or column skips only that
    ''' step. The write after a create or alter runs only if that create or alter succeeded.
    ''' </summary>
    Sub finencialyearsetup()
        Try
            cmd = New OleDbCommand("create table financialyeardate (startdate datetime);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("insert into financialyeardate (startdate) values ('01/04/2025')", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' On a fresh table, startdate already exists from the create above, so this alter
            ' fails and the update below is skipped.
            cmd = New OleDbCommand("alter table financialyeardate add column startdate datetime", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update financialyeardate set startdate='01/04/2025'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table financialyeardate add column enddate datetime", cnt)
            cmd.ExecuteNonQuery()
            ' With no WHERE clause, every row present gets this end date.
            cmd = New OleDbCommand("update financialyeardate set enddate='31/03/2026'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same step-by-step pattern as finencialyearsetup, applied to the feesetup table.
    ''' </summary>
    Sub feesetupmaster()
        Try
            cmd = New OleDbCommand("create table feesetup (nameoffee text(255));", cnt)
            cmd.ExecuteNonQuery()
            ' A table just created has no rows, so this update changes none.
            cmd = New OleDbCommand("update feesetup set nameoffee='NORMAL'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' If the table create failed because feesetup already exists, this step still runs on
            ' its own.
            cmd = New OleDbCommand("alter table feesetup add column feeamt decimal", cnt)
            cmd.ExecuteNonQuery()
            ' Sets feeamt on every existing row.
            cmd = New OleDbCommand("update feesetup set feeamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table feesetup add column feetype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update feesetup set feetype='OPD'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
