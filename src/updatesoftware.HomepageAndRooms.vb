' Brings a database schema up to date over OLE DB by creating tables and adding columns one
' statement at a time, using the class-level command cmd on the connection cnt. Each step sits in
' its own Try with an empty Catch. A statement that fails, typically because the table or column
' already exists or the table is absent, is silently skipped and the next step still runs, so the
' routines can be run again on a database that was already upgraded. Where a column is added, an
' update right after it gives every existing row a starting value, and that update runs only when
' the add itself succeeded. None of the routines reads anything another one writes, so their
' relative order does not change the result.
Imports System.Data.OleDb
Partial Public Class updatesoftware
    Inherits Form

    ''' <summary>
    ''' Builds the regornobooking table in stages: the create makes it with only idno, and each
    ''' later block adds one more column. On a fresh database every step succeeds; on one that
    ''' already has the table, the create and every add throw and are swallowed, leaving stored data
    ''' untouched. Unlike the other routines, no update follows any add here, so rows that already
    ''' exist get no value for the new columns.
    ''' </summary>
    Sub regnobook()
        Try

            ' Runs outside the later pattern: there is no reader.Close here, and a failure is
            ' ignored so the column adds below are still attempted against an existing table.
            cmd = New OleDbCommand("create table regornobooking (idno number);", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table regornobooking add column datebooking datetime", cnt)
            cmd.ExecuteNonQuery()
            ' Closing the class-level reader is reached only when the add above succeeded; any
            ' exception from the add or from the close lands in the same empty Catch and the next
            ' block continues.
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table regornobooking add column patientname CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table regornobooking add column patientadd CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table regornobooking add column patientmob CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table regornobooking add column type CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            ' receivefee is the only numeric column added after idno; the rest are CHAR(255) text
            ' apart from the datetime column datebooking.
            cmd = New OleDbCommand("alter table regornobooking add column receivefee number", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table regornobooking add column through CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table regornobooking add column oldnew CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Creates the homepagesetup table and then adds one text(25) flag column per block, seeding
    ''' all current rows with 'Y' or 'N' right after each add. The create already defines dailycoll,
    ''' so on a fresh database the dailycoll add in the second block fails as a duplicate and its
    ''' update is skipped. When the table already existed without that column, the create fails
    ''' instead and the second block adds and fills it.
    ''' </summary>
    Sub homepagesetup()

        Try

            cmd = New OleDbCommand("create table homepagesetup (dailycoll text(25));", cnt)
            cmd.ExecuteNonQuery()
            ' The table was created by the line just above and has no rows yet, so this update
            ' affects zero rows; the flag only takes effect on rows that exist when an update
            ' runs.
            cmd = New OleDbCommand("update homepagesetup set dailycoll='Y'", cnt)
            cmd.ExecuteNonQuery()

        Catch ex As Exception

        End Try
        Try


            cmd = New OleDbCommand("alter table homepagesetup add column dailycoll text(25)", cnt)
            cmd.ExecuteNonQuery()
            ' Sets the flag on every row, not just new ones; a second run does not overwrite
            ' values changed since, because the add before it throws once the column exists and
            ' this line is skipped.
            cmd = New OleDbCommand("update homepagesetup set dailycoll='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Each block from here on follows the same add-then-seed shape; a failure in one
            ' column never prevents the next column from being tried.
            cmd = New OleDbCommand("alter table homepagesetup add column regreport text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update homepagesetup set regreport='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table homepagesetup add column dischargereport text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update homepagesetup set dischargereport='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table homepagesetup add column patientstatus text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update homepagesetup set patientstatus='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table homepagesetup add column ruppiescount text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update homepagesetup set ruppiescount='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table homepagesetup add column numberbook text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update homepagesetup set numberbook='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table homepagesetup add column patientreg text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update homepagesetup set patientreg='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table homepagesetup add column operation text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update homepagesetup set operation='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table homepagesetup add column autoreceipt text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update homepagesetup set autoreceipt='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table homepagesetup add column opd text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update homepagesetup set opd='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table homepagesetup add column birthcer text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update homepagesetup set birthcer='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table homepagesetup add column deadcre text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update homepagesetup set deadcre='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table homepagesetup add column riskbond text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update homepagesetup set riskbond='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table homepagesetup add column opdreminder text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update homepagesetup set opdreminder='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table homepagesetup add column doctorvisit text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update homepagesetup set doctorvisit='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table homepagesetup add column ultrasound text(25)", cnt)
            cmd.ExecuteNonQuery()
            ' ultrasound, pathlogy and regopddigital are seeded with 'N', while every flag added
            ' earlier in this routine is seeded with 'Y'.
            cmd = New OleDbCommand("update homepagesetup set ultrasound='N'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table homepagesetup add column pathlogy text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update homepagesetup set pathlogy='N'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table homepagesetup add column regopddigital text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update homepagesetup set regopddigital='N'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Adds bookkeeping columns to the roombooking table, which is not created here and must
    ''' already exist; if it does not, every add fails and is skipped. Each new column is filled on
    ''' all current rows right after it is added.
    ''' </summary>
    Sub roombookingsetup()
        Try

            cmd = New OleDbCommand("alter table roombooking add column username text(25)", cnt)
            cmd.ExecuteNonQuery()
            ' The concatenation yields the text update roombooking set username=0, an unquoted
            ' numeric literal assigned to a text column, whereas the text columns of dischargebill
            ' are seeded with the quoted '0'.
            cmd = New OleDbCommand("update roombooking set username=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table roombooking add column entrytime text(25)", cnt)
            cmd.ExecuteNonQuery()
            ' Same shape as above: entrytime is text(25) but receives the unquoted literal 0,
            ' producing update roombooking set entrytime=0.
            cmd = New OleDbCommand("update roombooking set entrytime=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table roombooking add column manualregno text(25)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update roombooking set manualregno=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            ' regbillno is numeric here, so the literal 0 matches its type; the same column name
            ' is also added to dischargebill further down.
            cmd = New OleDbCommand("alter table roombooking add column regbillno Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update roombooking set regbillno=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Adds a numeric booked column to the existing roomname table and sets it to 0 on every room
    ''' present at that moment. A second run fails at the add, skips the update, and leaves the
    ''' current booked values alone.
    ''' </summary>
    Sub roomname()
        Try

            cmd = New OleDbCommand("alter table roomname add column booked Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update roomname set booked=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Adds payment, billing and bookkeeping columns to dischargebill, each followed by an update
    ''' that seeds existing rows. Number columns get 0; text columns get a quoted string, '0' for
    ''' most, 'NO' for sponsarname and 'SERVICE' for servicegroup. Every block is independent, so
    ''' one failed add does not stop later columns from being added.
    ''' </summary>
    Sub dischargebilsetup()
        Try

            cmd = New OleDbCommand("alter table dischargebill add column cardamt Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargebill set cardamt=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table dischargebill add column cashamt Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargebill set cashamt=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table dischargebill add column disamt Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargebill set disamt=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table dischargebill add column dischargeyesno Number", cnt)
            cmd.ExecuteNonQuery()
            ' dischargeyesno is a Number column, so existing bills start at 0 right after it is
            ' added.
            cmd = New OleDbCommand("update dischargebill set dischargeyesno=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception


        End Try
        Try

            cmd = New OleDbCommand("alter table dischargebill add column roomname text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' String.Format called with only a format string returns it unchanged as long as it
            ' has no braces, so the statement sent is update dischargebill set roomname='0'.
            cmd = New OleDbCommand(String.Format("update dischargebill set roomname='0'"), cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table dischargebill add column username text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand(String.Format("update dischargebill set username='0'"), cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table dischargebill add column entrytime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand(String.Format("update dischargebill set entrytime='0'"), cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table dischargebill add column dischargebillno Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargebill set dischargebillno=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table dischargebill add column sponsarname text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' sponsarname starts as the text 'NO' rather than '0', so existing bills get that word
            ' instead of a zero string.
            cmd = New OleDbCommand(String.Format("update dischargebill set sponsarname='NO'"), cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table dischargebill add column servicegroup text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' servicegroup is seeded with 'SERVICE' on every existing bill.
            cmd = New OleDbCommand(String.Format("update dischargebill set servicegroup='SERVICE'"), cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Mirrors the regbillno column added to roombooking, numeric and seeded with 0.
            cmd = New OleDbCommand("alter table dischargebill add column regbillno Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargebill set regbillno=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' intper is a text column, so its starting value is the string '0', not a number.
            cmd = New OleDbCommand("alter table dischargebill add column intper text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand(String.Format("update dischargebill set intper='0'"), cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' intamt is also text like intper, so it too starts as the quoted string '0' even
            ' though it sits among the amount columns.
            cmd = New OleDbCommand("alter table dischargebill add column intamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand(String.Format("update dischargebill set intamt='0'"), cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' ascno is the last column added; as a Number it is seeded with the literal 0 on all
            ' current bills.
            cmd = New OleDbCommand("alter table dischargebill add column ascno Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dischargebill set ascno=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

    End Sub

End Class
