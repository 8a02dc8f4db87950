' Adds a sale extra-field table and a bill-numbering table, with their columns, to the database
' over the shared connection cnt. Each step sits in its own Try, and its empty Catch swallows the
' error raised when a table or column already exists. A failed create or alter skips only the rest
' of its own block, so the later blocks still run. cnt must be open before either method is
' called.
Imports System.Data.OleDb
Partial Public Class updatesoftware
    Inherits Form

    Sub saleextrafieldsetup()
        Try
            cmd = New OleDbCommand("create table saleextrafield (saleextrafield text(255));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleextrafield set saleextrafield='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' This runs even when the table already existed, so an older table still gains the
            ' realname column.
            cmd = New OleDbCommand("alter table saleextrafield add column realname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleextrafield set realname='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
    Sub billformatnamesetup()
        Try
            cmd = New OleDbCommand("create table invno (invname text(255));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update invno set invname='T/'", cnt)
            cmd.ExecuteNonQuery()


        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table invno add column invno decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update invno set invno='1'", cnt)
            cmd.ExecuteNonQuery()
            ' The updates above find no row in the new table; the bill series they name is written here,
            ' its counter at 0 as the year closing leaves it, so the series' first bill is numbered 1.
            cmd = New OleDbCommand("insert into invno(invname,invno) values(?,?)", cnt)
            ' OleDb binds ? placeholders by position, so these two must stay in this order; their
            ' names are not used.
            cmd.Parameters.AddWithValue("@invname", "T/")
            cmd.Parameters.AddWithValue("@invno", 0)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' This column is added after the insert, so the update below also sets billtype on the
            ' T/ row.
            cmd = New OleDbCommand("alter table invno add column billtype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update invno set billtype='WHOLSALE TAXBILL'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
