' Adds tables and columns to the OleDb database behind cnt so that an older database gains the
' schema used for discharge summary labels, godowns, sale orders, daily cash openings and the
' product list for stock. Each method first tries to create its table with one column, then adds
' every further column in its own Try block, backfilling existing rows with a default through an
' unfiltered UPDATE. A step fails when its table or column already exists, and the empty Catch
' moves on to the next step, so any method can run again on a database that is already up to date.
' All steps go through the shared cmd field and the cnt connection, which must be open before any
' method is called. The methods are independent and can run in any order.
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the dischargesummarysetup table, whose columns hold the heading text for each section
    ''' of a discharge summary, and writes a default heading into each new column for rows that
    ''' already exist.
    ''' </summary>
    Public Sub dischargesummarytextsetup()
        Try
            ' On a database that already has this table, CREATE TABLE throws and the Catch skips
            ' the UPDATE below as well, so saved headings are left alone.
            cmd = New OleDb.OleDbCommand("create table dischargesummarysetup (Diagnosisname text(255));", cnt)
            cmd.ExecuteNonQuery()
            ' Right after CREATE TABLE the table has no rows, so this UPDATE changes nothing;
            ' defaults reach rows only when a column is added to a table that already holds data.
            cmd = New OleDb.OleDbCommand("update dischargesummarysetup set Diagnosisname='Diagnosis'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' Adding Diagnosisname fails whenever the CREATE above succeeded, or whenever an
            ' earlier run added it, so the backfill runs only against a table that lacked the
            ' column, and user-edited headings are never reset.
            cmd = New OleDb.OleDbCommand("alter table dischargesummarysetup add column Diagnosisname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update dischargesummarysetup set Diagnosisname='Diagnosis'", cnt)
            cmd.ExecuteNonQuery()
            ' The reader close is inside the Try, after both commands have run, so any exception
            ' it throws is caught here and cannot stop the following steps.
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' Each column gets its own Try block: a failed ALTER for one heading, usually because
            ' the column already exists, does not prevent the next headings from being added.
            cmd = New OleDb.OleDbCommand("alter table dischargesummarysetup add column historyname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update dischargesummarysetup set historyname='History'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try
            ' The UPDATE has no WHERE clause, so on a first upgrade every existing row gets
            ' 'INVESTIGATION' as its heading.
            cmd = New OleDb.OleDbCommand("alter table dischargesummarysetup add column investigationname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update dischargesummarysetup set investigationname='INVESTIGATION'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummarysetup add column treatmentgivenname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update dischargesummarysetup set treatmentgivenname='TREATMENT GIVEN'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' The same column as the block above; once the earlier ALTER has added
            ' investigationname, this ALTER throws and the Catch skips its UPDATE, so the heading
            ' is written at most once per upgrade.
            cmd = New OleDb.OleDbCommand("alter table dischargesummarysetup add column investigationname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update dischargesummarysetup set investigationname='INVESTIGATION'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummarysetup add column conditionofdischargename text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' Headings are stored as literal text in the table, so this string is what a row shows
            ' until someone edits it; it fits well within the 255-character column.
            cmd = New OleDb.OleDbCommand("update dischargesummarysetup set conditionofdischargename='CONDITION AT THE TIME OF DISCHARGE'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummarysetup add column furtheradvicename text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' The default keeps the trailing space inside the quotes, so the stored value is
            ' 'Further Advice ' and not 'Further Advice'.
            cmd = New OleDb.OleDbCommand("update dischargesummarysetup set furtheradvicename='Further Advice '", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummarysetup add column cename text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update dischargesummarysetup set cename='C/E'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummarysetup add column surgeryname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update dischargesummarysetup set surgeryname='Surgery'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummarysetup add column anesthesianame text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update dischargesummarysetup set anesthesianame='Anesthesia'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dischargesummarysetup add column hospitalcoursename text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update dischargesummarysetup set hospitalcoursename='Hospital Course'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Builds the godownname table, keyed by a decimal godowncode, with a name, a stock figure and
    ''' remarks, using the same create-then-add-columns pattern as the discharge setup.
    ''' </summary>
    Public Sub godownnamesetup()
        Try
            ' The godowncode column is decimal, so the '0' in the UPDATE below is a string that
            ' the provider must convert to a number; on a brand new table that UPDATE touches no
            ' rows anyway.
            cmd = New OleDb.OleDbCommand("create table godownname (godowncode decimal);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update godownname set godowncode='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table godownname add column godownname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update godownname set godownname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Stock starts at 0 for godowns that existed before the column was added, so later
            ' arithmetic on godownstock sees a number and not Null.
            cmd = New OleDb.OleDbCommand("alter table godownname add column godownstock decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update godownname set godownstock='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table godownname add column remarksdetails text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' Existing godowns get the text 'No Any' as remarks, which separates backfilled rows
            ' from those whose remarks field was never set.
            cmd = New OleDb.OleDbCommand("update godownname set remarksdetails='No Any'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Builds the saleorderwithkarat table for sale orders, with party and product text fields and
    ''' numeric amount, quantity and return columns, each backfilled with 0 or '0' when it is first
    ''' added.
    ''' </summary>
    Public Sub saleorderwithkarat()
        Try
            cmd = New OleDb.OleDbCommand("create table saleorderwithkarat (orderno number);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleorderwithkarat set orderno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        ' orderno is already the column that CREATE TABLE defines, so this ALTER succeeds only if
        ' the table exists without orderno, which lets an older table gain the column and have it
        ' set to 0.
        Try
            cmd = New OleDb.OleDbCommand("alter table saleorderwithkarat add column orderno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleorderwithkarat set orderno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' orderdate is the only column in this method that has no backfill UPDATE, so rows
            ' that existed before it was added keep a Null date.
            cmd = New OleDb.OleDbCommand("alter table saleorderwithkarat add column orderdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Despite the name, ordernoself is a text column, unlike the numeric orderno, so it
            ' can hold values that are not numbers; existing rows get the string '0'.
            cmd = New OleDb.OleDbCommand("alter table saleorderwithkarat add column ordernoself text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleorderwithkarat set ordernoself='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleorderwithkarat add column partycode text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleorderwithkarat set partycode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleorderwithkarat add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleorderwithkarat set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleorderwithkarat add column address1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleorderwithkarat set address1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleorderwithkarat add column ordermorning text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleorderwithkarat set ordermorning='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleorderwithkarat add column orderevening text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleorderwithkarat set orderevening='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleorderwithkarat add column productname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleorderwithkarat set productname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The amount and quantity columns from here on are Number fields, so rateper, recamt,
            ' duesamt and the others start at zero for old orders and sums over them do not drop
            ' those rows as Null.
            cmd = New OleDb.OleDbCommand("alter table saleorderwithkarat add column rateper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleorderwithkarat set rateper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleorderwithkarat add column recamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleorderwithkarat set recamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleorderwithkarat add column duesamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleorderwithkarat set duesamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleorderwithkarat add column orderremarks text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleorderwithkarat set orderremarks='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' returnlikage and returnkarat are separate numeric counters; each is added and zeroed
            ' in its own block, so one failing does not affect the other.
            cmd = New OleDb.OleDbCommand("alter table saleorderwithkarat add column returnlikage number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleorderwithkarat set returnlikage='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleorderwithkarat add column returnkarat number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleorderwithkarat set returnkarat='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleorderwithkarat add column saleqty number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleorderwithkarat set saleqty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleorderwithkarat add column totalamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleorderwithkarat set totalamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Builds the dailycashopening table, keyed by an entrydate, with a decimal total and text
    ''' remarks and personname columns.
    ''' </summary>
    Public Sub dailycashopeningsetup()
        Try
            ' CREATE TABLE is the only command in this block; there is no default for entrydate,
            ' so rows added later must set the date themselves.
            cmd = New OleDb.OleDbCommand("create table dailycashopening (entrydate datetime);", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' If the table already existed without amounttotal, every existing row gets a 0 total;
            ' if the CREATE above just ran, the table is empty and the UPDATE changes nothing.
            cmd = New OleDb.OleDbCommand("alter table dailycashopening add column amounttotal decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update dailycashopening set amounttotal='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Text columns here are declared 225 characters wide, not 255 as in the other tables,
            ' so longer remarks or names would not fit.
            cmd = New OleDb.OleDbCommand("alter table dailycashopening add column remarks text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update dailycashopening set remarks='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table dailycashopening add column personname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update dailycashopening set personname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Builds the productlistforstock table, with an entry date plus product, batch, bill type,
    ''' pack, series and entry number columns, all stored as text and backfilled with '0'.
    ''' </summary>
    Public Sub productlistforstock()
        Try
            ' The table starts with only entrydate; each later block adds one text column, so an
            ' older table that has some of these columns gains only the missing ones.
            cmd = New OleDb.OleDbCommand("create table productlistforstock (entrydate datetime);", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table productlistforstock add column productname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update productlistforstock set productname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Batch numbers are stored as text, so values with leading zeros or letters are kept
            ' as entered; existing rows get '0'.
            cmd = New OleDb.OleDbCommand("alter table productlistforstock add column batchno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update productlistforstock set batchno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table productlistforstock add column billtype text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update productlistforstock set billtype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table productlistforstock add column pack2 text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update productlistforstock set pack2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table productlistforstock add column seriesname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update productlistforstock set seriesname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' entryno is a text column here, so any sorting or comparison on it is by characters
            ' rather than numeric value; for example, '10' sorts before '9'.
            cmd = New OleDb.OleDbCommand("alter table productlistforstock add column entryno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update productlistforstock set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

    End Sub

End Class
