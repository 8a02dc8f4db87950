' Brings an OLE DB database up to the schema for four tables: bijakentryshort, unitnameveg,
' saleorderquick and saleadjentry, with one public method per table, plus one button handler that
' opens an import form. Each method uses the shared connection cnt, which must already be open,
' and the shared command field cmd. Each method first tries to create its table with only an
' entryno column, then adds one column per Try block. Every block swallows its own exception, so
' an existing table or column is skipped without stopping the blocks after it. Running a method
' again on an up-to-date database changes nothing, because every CREATE and ALTER then fails.
Imports System.Data.OleDb
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Adds the bijak summary columns one block at a time. On an older table that already has
    ''' entryno and entrydate, the first two blocks fail and are skipped. Each later block adds its
    ''' column and then sets it on every existing row, so old rows get '0' in each new amount or
    ''' text field.
    ''' </summary>
    Public Sub bijakentryshort()
        Try


            ' The table must exist before any ALTER below. Once it does, this CREATE throws and
            ' the Catch skips the update that follows.
            cmd = New OleDbCommand("create table bijakentryshort (entryno decimal);", cnt)
            cmd.ExecuteNonQuery()


            ' This runs only right after the table was created, when it has no rows, so it changes
            ' nothing.
            cmd = New OleDbCommand("update bijakentryshort set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        ' Each column sits in its own Try, so a failure on one column never blocks the next.
        ' Column order in the table follows the order of these blocks.
        Try

            ' If the column already exists, ALTER throws before the UPDATE, so values already
            ' stored in existing rows are never reset.
            cmd = New OleDbCommand("alter table bijakentryshort add column entrydate date", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update bijakentryshort set entrydate='0'", cnt)
            cmd.ExecuteNonQuery()
            ' reader is a shared field that this method does not open. Any exception from Close
            ' here comes after the column work is done and is absorbed by the same Catch.
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table bijakentryshort add column accountname text(225)", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update bijakentryshort set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table bijakentryshort add column vanno text(225)", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update bijakentryshort set vanno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table bijakentryshort add column stationexp decimal", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update bijakentryshort set stationexp='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table bijakentryshort add column labourexp decimal", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update bijakentryshort set labourexp='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table bijakentryshort add column arhatexp decimal", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update bijakentryshort set arhatexp='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table bijakentryshort add column truckbusexp decimal", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update bijakentryshort set truckbusexp='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table bijakentryshort add column otherexp decimal", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update bijakentryshort set otherexp='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table bijakentryshort add column miscellanceousexp decimal", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update bijakentryshort set miscellanceousexp='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table bijakentryshort add column kachibikriexp decimal", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update bijakentryshort set kachibikriexp='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' nettexp and nettsale are plain stored columns. No total is computed from the expense
            ' columns anywhere in this method.
            cmd = New OleDbCommand("alter table bijakentryshort add column nettexp decimal", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update bijakentryshort set nettexp='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table bijakentryshort add column nettsale decimal", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update bijakentryshort set nettsale='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table bijakentryshort add column advanceamt decimal", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update bijakentryshort set advanceamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table bijakentryshort add column duesamt decimal", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update bijakentryshort set duesamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        ' Unlike the other columns, entrytype is filled with 'BIJAK' rather than '0'. Rows that
        ' existed before the column was added are therefore labelled as bijak entries.
        Try
            cmd = New OleDbCommand("alter table bijakentryshort add column entrytype text(225)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update bijakentryshort set entrytype='BIJAK'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds the unitnameveg table the same way: one CREATE, then three columns. Each column is
    ''' added and zero-filled only if it is missing.
    ''' </summary>
    Public Sub unitnameveg()

        ' On a new table the UPDATE touches no rows. On an existing table the CREATE throws, and
        ' the UPDATE never runs.
        Try


            cmd = New OleDbCommand("create table unitnameveg (entryno decimal);", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update unitnameveg set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception


        End Try

        Try


            ' Columns are text(225) here, as in bijakentryshort, while the sale tables below use
            ' text(255).
            cmd = New OleDbCommand("alter table unitnameveg add column carryname text(225)", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update unitnameveg set carryname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try

        Try


            cmd = New OleDbCommand("alter table unitnameveg add column gexpamt decimal", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update unitnameveg set gexpamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try

        Try


            cmd = New OleDbCommand("alter table unitnameveg add column labouramt decimal", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update unitnameveg set labouramt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try
    End Sub
    ''' <summary>
    ''' Makes the import form owned by this form before showing it, so it stays in front of its
    ''' owner and is minimized and closed with it. The form is the default instance
    ''' importnotepadfiletxt, so repeated clicks show that same instance again.
    ''' </summary>
    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs) Handles Button19.Click
        Me.AddOwnedForm(importnotepadfiletxt)
        importnotepadfiletxt.Show()
    End Sub


    ''' <summary>
    ''' Builds saleorderquick: entryno, an order date, item and supplier, quantity, customer
    ''' details, a delivery date and remarks. Every text column gets '0' on existing rows when first
    ''' added.
    ''' </summary>
    Public Sub saleorderquicksetup()
        Try


            ' Unlike the bijak tables, entryno is declared as number here rather than decimal.
            cmd = New OleDbCommand("create table saleorderquick (entryno number);", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update saleorderquick set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        ' This second attempt at entryno only succeeds when the table already existed without that
        ' column. After the CREATE above it throws, and the Catch ignores it.
        Try


            cmd = New OleDbCommand("alter table saleorderquick add column entryno number", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update saleorderquick set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try
        Try


            ' Date columns are added with no UPDATE, so rows that existed before stay empty in
            ' entrydate. deliverydate below is handled the same way.
            cmd = New OleDbCommand("alter table saleorderquick add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try
        Try


            cmd = New OleDbCommand("alter table saleorderquick add column itemname text(255)", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update saleorderquick set itemname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try
        Try


            cmd = New OleDbCommand("alter table saleorderquick add column suppliername text(255)", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update saleorderquick set suppliername='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try
        Try


            ' orderqty is stored as text, not a number, so the '0' filler is a string like the
            ' other text columns.
            cmd = New OleDbCommand("alter table saleorderquick add column orderqty text(255)", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update saleorderquick set orderqty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try
        Try


            cmd = New OleDbCommand("alter table saleorderquick add column customermob text(255)", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update saleorderquick set customermob='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try
        Try


            cmd = New OleDbCommand("alter table saleorderquick add column customername text(255)", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update saleorderquick set customername='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try
        Try


            cmd = New OleDbCommand("alter table saleorderquick add column customeradd1 text(255)", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update saleorderquick set customeradd1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try
        Try


            cmd = New OleDbCommand("alter table saleorderquick add column deliverydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try
        Try


            cmd = New OleDbCommand("alter table saleorderquick add column customerremarks text(255)", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update saleorderquick set customerremarks='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try

    End Sub
    ''' <summary>
    ''' Builds saleadjentry, the sale adjustment table: bill number, date and amount, adjusted
    ''' amount, account, adjustment type and entry type. The steps follow the saleorderquick method
    ''' exactly, including the duplicate entryno attempt.
    ''' </summary>
    Public Sub saleadjustment()
        Try


            ' If the table already exists, this throws. Control then goes straight to the next
            ' Try, which tries to add entryno as a column.
            cmd = New OleDbCommand("create table saleadjentry (entryno number);", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update saleadjentry set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try


            cmd = New OleDbCommand("alter table saleadjentry add column entryno number", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update saleadjentry set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try
        Try


            ' entrydate and billdate get no fill value, so older rows keep them empty.
            cmd = New OleDbCommand("alter table saleadjentry add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try
        Try


            cmd = New OleDbCommand("alter table saleadjentry add column billno text(255)", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update saleadjentry set billno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try
        Try


            cmd = New OleDbCommand("alter table saleadjentry add column billdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try
        Try


            ' billamt and adjamt are number columns. On an older table, each existing row starts
            ' with 0 in both when the columns are first added.
            cmd = New OleDbCommand("alter table saleadjentry add column billamt number", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update saleadjentry set billamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try
        Try


            cmd = New OleDbCommand("alter table saleadjentry add column adjamt number", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update saleadjentry set adjamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try
        Try


            cmd = New OleDbCommand("alter table saleadjentry add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update saleadjentry set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try
        Try


            cmd = New OleDbCommand("alter table saleadjentry add column adjtype text(255)", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update saleadjentry set adjtype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try
        Try


            ' Here entrytype is filled with '0', not a type label as in bijakentryshort. Code that
            ' reads this column must treat '0' as the value for rows that existed before the
            ' column was added.
            cmd = New OleDbCommand("alter table saleadjentry add column entrytype text(255)", cnt)
            cmd.ExecuteNonQuery()


            cmd = New OleDbCommand("update saleadjentry set entrytype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception


        End Try

    End Sub
End Class
