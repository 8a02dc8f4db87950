' Brings the database behind the shared connection cnt up to the schema the rest of the program
' reads, one table per method. Each method tries to create its table, then adds each further
' column with ALTER TABLE and usually fills it with a default. Every statement group sits in its
' own Try with an empty Catch, so a failure such as an existing table or column skips only that
' group and the method moves on. This lets the methods run again on a database that is already set
' up. All of them overwrite the shared cmd field, and most blocks call reader.Close. The
' connection must be open before any call; otherwise every command throws, the Catch blocks
' swallow it, and nothing changes.
Imports System.IO.Ports
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Xml.XPath
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds newultrasoundreport. If the create fails because the table exists, the column blocks
    ''' below still run, so an older table gains any column it lacks. A column that already exists
    ''' makes its ALTER throw, which skips that block's update and leaves current values untouched.
    ''' </summary>
    Public Sub newultrasound0821()
        Try
            ' The table starts with only sno. Every other column comes from the ALTER blocks
            ' below, so a new table and an older one end up with the same columns.
            cmd = New OleDbCommand("create table newultrasoundreport (sno decimal);", cnt)
            cmd.ExecuteNonQuery()
            ' Runs only when the create succeeded, because a throw from the line above jumps
            ' straight to the Catch.
            cmd = New OleDbCommand("update newultrasoundreport set sno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        ' This is the pattern for each block. The ALTER throws when testname already exists, so
        ' the update runs only right after the column is added. It then writes '0' into every row
        ' already in the table, so those rows don't hold Null.
        Try
            cmd = New OleDbCommand("alter table newultrasoundreport add column testname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newultrasoundreport set testname='0'", cnt)
            cmd.ExecuteNonQuery()
            ' reader is a shared field. This close is reached only when both statements succeed,
            ' and any error it raises is hidden by the Catch after the column has already been
            ' added.
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' No default is written for this datetime column, so rows that existed before it was
            ' added keep Null in testdate.
            cmd = New OleDbCommand("alter table newultrasoundreport add column testdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table newultrasoundreport add column titlename text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newultrasoundreport set titlename='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table newultrasoundreport add column patientname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newultrasoundreport set patientname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table newultrasoundreport add column age text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newultrasoundreport set age='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table newultrasoundreport add column drname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newultrasoundreport set drname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table newultrasoundreport add column testdetail text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newultrasoundreport set testdetail='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Uses the same create-then-alter pattern for testheadingbame, which holds sno and
    ''' headingname.
    ''' </summary>
    Public Sub testheadingnmesetup()
        Try
            ' If testheadingbame already exists, this create throws and its update is skipped, but
            ' the headingname block still runs against the existing table.
            cmd = New OleDbCommand("create table testheadingbame (sno decimal);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testheadingbame set sno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' Existing rows get headingname '0' only in the run that adds the column. Later runs
            ' throw here and leave the stored headings alone.
            cmd = New OleDbCommand("alter table testheadingbame add column headingname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testheadingbame set headingname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Every column in odslip is text(255), including those named for ages, dates and times, so all
    ''' values are stored as strings of up to 255 characters.
    ''' </summary>
    Public Sub odslipsetup()
        Try
            ' Unlike the other tables here, odslip is created with username already in it.
            cmd = New OleDbCommand("create table odslip (username text(255));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update odslip set username='Admin'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' When the table was just created, username already exists, so this ALTER throws and
            ' the block is skipped. It adds the column only to an odslip that exists without it,
            ' then sets every row's username to 'Admin'.
            cmd = New OleDbCommand("alter table odslip add column username text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update odslip set username='Admin'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' ageyear, agemonth and ageday are three separate text columns, each defaulted to '0'
            ' only in the run that adds it.
            cmd = New OleDbCommand("alter table odslip add column ageyear text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update odslip set ageyear='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table odslip add column agemonth text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update odslip set agemonth='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table odslip add column ageday text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update odslip set ageday='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table odslip add column patientgender text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update odslip set patientgender='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' admittdate and admitttime are text, not datetime, so whatever format the writing
            ' code uses is stored as is, and ordering by them is by string.
            cmd = New OleDbCommand("alter table odslip add column admittdate text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update odslip set admittdate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table odslip add column admitttime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update odslip set admitttime='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table odslip add column patientremarks text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update odslip set patientremarks='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' patientregno and patientbillno are text, so sorting or comparing them is by string:
            ' '10' sorts before '9'.
            cmd = New OleDbCommand("alter table odslip add column patientregno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update odslip set patientregno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table odslip add column patientbillno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update odslip set patientbillno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets up voucherhospital, which mixes number columns with text and one datetime column.
    ''' Because of the skip-on-failure pattern, a column whose ALTER fails for any reason other than
    ''' already existing is simply missing afterwards, and no message is shown.
    ''' </summary>
    Public Sub vouchersetuphospital()
        Try
            ' The table is created with entryno as a number column. On a database where
            ' voucherhospital exists, this throws and the blocks below add whatever is missing.
            cmd = New OleDbCommand("create table voucherhospital (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update voucherhospital set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' After a fresh create, entryno already exists, so this block throws and is skipped.
            ' It changes anything only for a voucherhospital that lacks the column.
            cmd = New OleDbCommand("alter table voucherhospital add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update voucherhospital set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' entrydate gets no default, so rows present before the column existed keep Null.
            cmd = New OleDbCommand("alter table voucherhospital add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table voucherhospital add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update voucherhospital set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table voucherhospital add column paymenttype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update voucherhospital set paymenttype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' expamount, cashpay, otherpay and accountregno are number columns, while chddno,
            ' remarks and the name and type columns are text(255).
            cmd = New OleDbCommand("alter table voucherhospital add column expamount number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update voucherhospital set expamount='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' chddno is text, so any value up to 255 characters is accepted, not just digits.
            cmd = New OleDbCommand("alter table voucherhospital add column chddno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update voucherhospital set chddno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table voucherhospital add column remarks text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update voucherhospital set remarks='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table voucherhospital add column username text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update voucherhospital set username='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table voucherhospital add column cashpay number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update voucherhospital set cashpay='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table voucherhospital add column otherpay number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update voucherhospital set otherpay='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table voucherhospital add column otherpaytype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update voucherhospital set otherpaytype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table voucherhospital add column paytoname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update voucherhospital set paytoname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table voucherhospital add column entrytype text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' entrytype is the one voucherhospital column whose default is a word rather than '0':
            ' every row present when the column is added becomes 'Voucher'.
            cmd = New OleDbCommand("update voucherhospital set entrytype='Voucher'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' accountregno is numeric here, while the registration numbers in odslip are text, so
            ' joining the two needs a conversion on one side.
            cmd = New OleDbCommand("alter table voucherhospital add column accountregno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update voucherhospital set accountregno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' entrytime is text while entrydate is datetime, so the time and the date are stored
            ' in separate columns of different types.
            cmd = New OleDbCommand("alter table voucherhospital add column entrytime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update voucherhospital set entrytime='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Creates newtestdonereport with reportregno and then adds its other columns. customerid is a
    ''' number, datereport is datetime with no default, and the rest are text(255) defaulted to '0'
    ''' when first added.
    ''' </summary>
    Public Sub newtestdoneshortsetup()
        Try
            ' reportregno is the only column defined at creation, so a failure here on a missing
            ' table makes every later ALTER fail too, and the table does not exist afterwards.
            cmd = New OleDbCommand("create table newtestdonereport (reportregno number);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonereport set reportregno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table newtestdonereport add column customerid number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonereport set customerid='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Like the other datetime columns, datereport is added without an update, so older
            ' rows hold Null there.
            cmd = New OleDbCommand("alter table newtestdonereport add column datereport datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table newtestdonereport add column reporttime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonereport set reporttime='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table newtestdonereport add column doctorname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonereport set doctorname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table newtestdonereport add column remarks text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonereport set remarks='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table newtestdonereport add column patientname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonereport set patientname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table newtestdonereport add column address1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonereport set address1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table newtestdonereport add column cityname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonereport set cityname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table newtestdonereport add column statename text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonereport set statename='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Creates table off with one text column, g. This method has no ALTER blocks, so an existing
    ''' off table is left exactly as it is.
    ''' </summary>
    Public Sub smsoffsetting()
        Try
            ' If off already exists, the create throws and the update below is skipped, so a
            ' stored g value is never reset by a later run.
            cmd = New OleDbCommand("create table off (g text(255));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update off set g='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub
End Class
