' Brings two OLE DB database tables up to an expected layout by creating each table and then
' adding its columns one at a time. Both methods share the class fields cmd, cnt and reader. cnt
' has to be open before either method is called, or every ExecuteNonQuery throws and each step is
' silently skipped. Each step pairs an ALTER or CREATE with an UPDATE that writes '0' into the new
' column, inside its own Try with an empty Catch. A table or column that already exists therefore
' only skips that step, so both methods can be run again on a database that is partly or fully up
' to date.
Imports System.Data.OleDb
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up the damalamasetup table. The CREATE must come first, because every later ALTER in
    ''' this method fails until the table exists. The column steps are independent of each other, so
    ''' their order only sets the order in which the columns are added.
    ''' </summary>
    Public Sub damalamasetup()
        ' If the table already exists, CREATE TABLE throws and the UPDATE below is skipped, so
        ' existing entryno values are never reset on a later run.
        Try
            cmd = New OleDbCommand("create table damalamasetup (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            ' On a table that was only just created there are no rows, so this UPDATE changes
            ' nothing. The '0' fill matters only in the column steps, when a column is added to a
            ' table that already holds rows.
            cmd = New OleDbCommand("update damalamasetup set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        ' The column steps below all follow the same pattern. When the ALTER throws because the
        ' column is already there, the UPDATE in the same Try never runs, so data entered after
        ' the first upgrade is not overwritten with '0'.
        Try

            cmd = New OleDbCommand("alter table damalamasetup add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update damalamasetup set entrydate='0'", cnt)
            cmd.ExecuteNonQuery()
            ' This Close runs only after both commands have succeeded. Any exception it raises is
            ' absorbed by the same empty Catch after the new column has already been added and
            ' filled.
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            ' regno and regbillno are added as number columns while entrydate is datetime, but
            ' each fill uses the same quoted literal '0' whatever the column's type.
            cmd = New OleDbCommand("alter table damalamasetup add column regno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update damalamasetup set regno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table damalamasetup add column regbillno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update damalamasetup set regbillno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' From here to the end of the method, each column is declared text(255). Values stored
            ' in them are therefore limited to 255 characters by the column definition.
            cmd = New OleDbCommand("alter table damalamasetup add column Investigation text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update damalamasetup set Investigation='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table damalamasetup add column Diagnosis text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update damalamasetup set Diagnosis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table damalamasetup add column patientproblem text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update damalamasetup set patientproblem='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table damalamasetup add column treatmentgiven text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update damalamasetup set treatmentgiven='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table damalamasetup add column medicinename text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update damalamasetup set medicinename='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table damalamasetup add column daysqty text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update damalamasetup set daysqty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table damalamasetup add column howtouse text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update damalamasetup set howtouse='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table damalamasetup add column dose text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update damalamasetup set dose='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table damalamasetup add column usetime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update damalamasetup set usetime='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        ' This is the last column step for damalamasetup. A failure here affects only agedamalama,
        ' because the earlier columns have already been committed by their own ExecuteNonQuery
        ' calls.
        Try
            cmd = New OleDbCommand("alter table damalamasetup add column agedamalama text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update damalamasetup set agedamalama='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Applies the same create-then-add-columns sequence to the productname table. It relies on the
    ''' same open cnt and shared cmd, and runs independently of damalamasetup, so the two methods
    ''' can be called in either order.
    ''' </summary>
    Public Sub productname()

        ' The table starts with only serialno. The statement is ended with a semicolon like the
        ' other CREATE, while the ALTER statements have none.
        Try
            cmd = New OleDbCommand("create table productname (serialno number);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set serialno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        ' If this ALTER fails for any reason other than a duplicate column, the empty Catch hides
        ' it too. The column is then simply absent, and later steps still run.
        Try

            cmd = New OleDbCommand("alter table productname add column groupname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set groupname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            ' This column has the same name as its table. The step works like the others: it is
            ' added and filled with '0' only when it is missing.
            cmd = New OleDbCommand("alter table productname add column productname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set productname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table productname add column companyname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set companyname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table productname add column mfgname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set mfgname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table productname add column unitname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set unitname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table productname add column pack1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set pack1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' pack1 above is text while pack2 here is a number column. Both still get the quoted
            ' '0' fill.
            cmd = New OleDbCommand("alter table productname add column pack2 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set pack2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table productname add column hsncode text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set hsncode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table productname add column purtax text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set purtax='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table productname add column saletax text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set saletax='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table productname add column medicinework text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set medicinework='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table productname add column days text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set days='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table productname add column usetime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set usetime='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table productname add column usedose text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set usedose='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table productname add column barcodeno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set barcodeno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' packqty is numeric. For example, on a table holding 50 products when this step first
            ' runs, all 50 rows get packqty set from '0'. On every later run the ALTER fails, and
            ' those 50 values are left as they are.
            cmd = New OleDbCommand("alter table productname add column packqty number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set packqty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table productname add column compositionname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set compositionname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table productname add column minqty number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set minqty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Qty_Loose is stored as text while the neighbouring Qty and totallooseqty columns are
            ' numbers. Code that reads it has to convert it before any arithmetic.
            cmd = New OleDbCommand("alter table productname add column Qty_Loose text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set Qty_Loose='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The mixed-case column names here and for SaleRate are given as written, and later
            ' queries refer to them by these exact names.
            cmd = New OleDbCommand("alter table productname add column Qty number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set Qty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table productname add column totallooseqty number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set totallooseqty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table productname add column SaleRate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set SaleRate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' cesstaxper and cesstaxamt are separate numeric columns. Each gets its own Try, so
            ' one can exist without the other if a single step fails.
            cmd = New OleDbCommand("alter table productname add column cesstaxper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set cesstaxper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table productname add column cesstaxamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set cesstaxamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        ' This is the final productname step. Once it has run, or been skipped because rackno
        ' already exists, the method returns with no indication of which steps succeeded.
        Try
            cmd = New OleDbCommand("alter table productname add column rackno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update productname set rackno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

    End Sub
End Class
