' Brings the database schema up to date for the blocksms, visitorpass, gatepass,
' newtestdonereportdetailprint and testnamezeropara tables. It does this by running create-table
' and add-column statements through the form's shared cmd, cnt and reader fields. Each setup
' method is a sequence of independent Try blocks with empty Catch blocks, so a statement that
' fails because its table or column already exists just moves on to the next block. Inside a
' block, the update that writes '0' into a new column runs only after its alter succeeded, so
' running a method again leaves existing data alone. The methods touch different tables and can be
' called in any order, but cnt must already be an open connection when they run.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ensures a blocksms table exists with a numeric id column and a 255-character type column. On
    ''' a fresh database the create succeeds, and the update after it touches zero rows because the
    ''' table is empty. The add-column for id then fails against the column just created and is
    ''' skipped, so only type is actually added afterwards.
    ''' </summary>
    Sub blocksmssetup()
        Try
            cmd = New OleDbCommand("create table blocksms (id number);", cnt)
            cmd.ExecuteNonQuery()
            ' Runs only if the create succeeded, and a brand-new table has no rows, so this
            ' changes nothing.
            cmd = New OleDbCommand("update blocksms set id='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        ' Covers a blocksms table that exists without id: the alter adds the column and the update
        ' fills every existing row with 0. If id already exists the alter throws, the update is
        ' skipped and current values stay as they are.
        Try
            cmd = New OleDbCommand("alter table blocksms add column id number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update blocksms set id='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            ' Reached only after both commands succeed; reader is a shared field, and any
            ' exception from closing it lands in the same empty Catch.
            reader.Close()
        Catch ex As Exception
        End Try
        ' type is declared as text, so the backfill stores the string '0' in each row present when
        ' the column is added.
        Try
            cmd = New OleDbCommand("alter table blocksms add column type text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update blocksms set type='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Builds the visitorpass table column by column. entryno and regno are numbers, entrydate and
    ''' regdate are date-times, and the remaining patient and visitor fields are 255-character text.
    ''' Each column has its own Try, so one failing statement never stops the ones after it.
    ''' </summary>
    Sub visitorpasssetup()

        Try
            ' Creating the table with only entryno gives the later alters a table to extend; if
            ' visitorpass already exists this throws and control moves to the next block.
            cmd = New OleDbCommand("create table visitorpass (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update visitorpass set entryno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' Handles a visitorpass that exists without entryno. On a table just created above,
            ' this alter fails on the duplicate column and the update is skipped.
            cmd = New OleDbCommand("alter table visitorpass add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update visitorpass set entryno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Date-time columns get no backfill, so rows that existed before the alter have no
            ' value here, unlike the text and number columns that receive 0.
            cmd = New OleDbCommand("alter table visitorpass add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' regno is numeric, yet the update passes the quoted literal '0', leaving the type
            ' conversion to the provider.
            cmd = New OleDbCommand("alter table visitorpass add column regno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update visitorpass set regno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table visitorpass add column patientname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update visitorpass set patientname='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table visitorpass add column regdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' admittdate is declared as text rather than datetime, so its values are strings and
            ' the backfill writes '0' into it.
            cmd = New OleDbCommand("alter table visitorpass add column admittdate text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update visitorpass set admittdate='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Each text column from here on follows the same two steps: add the column, then, only
            ' if that worked, set '0' in every row present at that moment.
            cmd = New OleDbCommand("alter table visitorpass add column ageno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update visitorpass set ageno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table visitorpass add column gender text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update visitorpass set gender='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table visitorpass add column address1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update visitorpass set address1='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table visitorpass add column mobileno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update visitorpass set mobileno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table visitorpass add column roomno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update visitorpass set roomno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table visitorpass add column visitorname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update visitorpass set visitorname='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table visitorpass add column visitormob text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update visitorpass set visitormob='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table visitorpass add column visitorrelation text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update visitorpass set visitorrelation='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table visitorpass add column visitetype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update visitorpass set visitetype='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Worked case: on a visitorpass that already has every column except ipdno, every
            ' earlier block throws and is skipped. The whole method then reduces to this one alter
            ' plus one update.
            cmd = New OleDbCommand("alter table visitorpass add column ipdno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update visitorpass set ipdno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Mirrors visitorpasssetup for the gatepass table, with the same column names, types and block
    ''' order. Run to completion on a fresh database, both methods leave the two tables with
    ''' matching columns.
    ''' </summary>
    Sub gatepasssetup()

        Try
            ' On an existing gatepass table this create throws and the empty Catch hides it, which
            ' is the normal path on every run after the table first exists.
            cmd = New OleDbCommand("create table gatepass (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update gatepass set entryno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table gatepass add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update gatepass set entryno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' No update follows because entrydate is a datetime column, so rows already present
            ' keep an empty value.
            cmd = New OleDbCommand("alter table gatepass add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table gatepass add column regno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update gatepass set regno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table gatepass add column patientname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update gatepass set patientname='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Like entrydate, regdate is added without a backfill.
            cmd = New OleDbCommand("alter table gatepass add column regdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table gatepass add column admittdate text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update gatepass set admittdate='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table gatepass add column ageno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update gatepass set ageno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table gatepass add column gender text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update gatepass set gender='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table gatepass add column address1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update gatepass set address1='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table gatepass add column mobileno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update gatepass set mobileno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table gatepass add column roomno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update gatepass set roomno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table gatepass add column visitorname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update gatepass set visitorname='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table gatepass add column visitormob text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update gatepass set visitormob='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table gatepass add column visitorrelation text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update gatepass set visitorrelation='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table gatepass add column visitetype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update gatepass set visitetype='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' ipdno is the final gatepass column. If it already exists the method ends with
            ' nothing changed in this block.
            cmd = New OleDbCommand("alter table gatepass add column ipdno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update gatepass set ipdno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Adds seven 255-character text columns to newtestdonereportdetailprint. Unlike the other
    ''' setup methods it never creates the table, so if the table is missing every alter throws and
    ''' the method ends having changed nothing.
    ''' </summary>
    Sub newtestdonereportdetailprintsetup()
        Try
            cmd = New OleDbCommand("alter table newtestdonereportdetailprint add column unitname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonereportdetailprint set unitname='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Each block backfills its column only when it was just added, so a second call finds
            ' all seven columns present and leaves existing report rows as they are.
            cmd = New OleDbCommand("alter table newtestdonereportdetailprint add column arrowmark text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonereportdetailprint set arrowmark='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table newtestdonereportdetailprint add column testmethod text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonereportdetailprint set testmethod='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' testremarks1 through testremarks4 are four separate columns, each added and filled
            ' with '0' independently; one of them already existing does not stop the rest.
            cmd = New OleDbCommand("alter table newtestdonereportdetailprint add column testremarks1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonereportdetailprint set testremarks1='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table newtestdonereportdetailprint add column testremarks2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonereportdetailprint set testremarks2='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table newtestdonereportdetailprint add column testremarks3 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonereportdetailprint set testremarks3='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table newtestdonereportdetailprint add column testremarks4 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonereportdetailprint set testremarks4='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Runs only schema statements and prints nothing. It ensures a testnamezeropara table with
    ''' testname and parametername as text and testidno as a number, using the same
    ''' create-then-alter pattern as the other setup methods.
    ''' </summary>
    Sub testnamezeroparaprint()
        Try
            ' The table starts with testname alone; if testnamezeropara already exists this throws
            ' and the next block runs.
            cmd = New OleDbCommand("create table testnamezeropara (testname text(255));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamezeropara set testname='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' On a fresh database this duplicates the testname created just above, so it fails and
            ' the update is skipped. It only succeeds on an existing table that lacks the column.
            cmd = New OleDbCommand("alter table testnamezeropara add column testname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamezeropara set testname='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Example: a table with three rows and no testidno gets 0 in all three after this
            ' block. A table that already had testidno keeps its values because the update never
            ' runs.
            cmd = New OleDbCommand("alter table testnamezeropara add column testidno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamezeropara set testidno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' Last column of the method; a failure here ends the call quietly since no block
            ' follows.
            cmd = New OleDbCommand("alter table testnamezeropara add column parametername text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamezeropara set parametername='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
