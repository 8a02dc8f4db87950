' Brings the database schema up to date by creating tables and adding columns one at a time, using
' the shared command cmd on connection cnt, and gives each new column a starting value. Each
' method is a run of independent Try blocks. A block runs a CREATE TABLE or ALTER TABLE ADD
' COLUMN, then an UPDATE with no filter that fills that column in every existing row. When the
' table or column already exists, the statement throws, the empty Catch swallows it, and the
' UPDATE in that block is skipped, so stored values are not overwritten. Blocks run in order, and
' a failure in one does not stop the next.
Imports System
Imports System.Data.OleDb
Imports System.Math
Imports System.Data.Odbc
Imports Microsoft.VisualBasic
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared


Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates dayssetup and grows it to a fixed set of text(255) columns: acctype, accname, the
    ''' flag accnameactive, a pair of columns for each weekday from Sunday to Saturday (dayXXX then
    ''' XXXtime), and remarks. A column gets its starting value only in the run that first adds it,
    ''' so later runs leave stored values alone.
    ''' </summary>
    Public Sub dayssetting()
        ' The table is created with only acctype, and every other column comes from the ALTER
        ' blocks below, so a dayssetup that already exists without those columns still gets them.
        Try
            cmd = New OleDbCommand("create table dayssetup (acctype text(255));", cnt)
            cmd.ExecuteNonQuery()
            ' This line is reached only when the CREATE just succeeded. If dayssetup already
            ' exists, the CREATE throws and this UPDATE does not run.
            cmd = New OleDbCommand("update dayssetup set acctype='" + "DOCTOR" + "'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        ' Each block below stands alone: if the column exists, the ALTER throws, the UPDATE is
        ' skipped, and control moves to the next block. The ALTER and UPDATE are separate
        ' statements, so if an UPDATE fails after its column was added, no later run fills that
        ' column, because the next run's ALTER throws first.
        Try
            cmd = New OleDbCommand("alter table dayssetup add column accname text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' The UPDATE has no WHERE clause, so every row already in the table gets the value;
            ' for example, two existing rows both get accname '0'.
            cmd = New OleDbCommand("update dayssetup set accname='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dayssetup add column accnameactive text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' accnameactive is the only column in this table whose starting value is 'Y' rather
            ' than '0'.
            cmd = New OleDbCommand("update dayssetup set accnameactive='" + "Y" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' Each weekday from Sunday to Saturday uses the same two blocks, a day column then a time
        ' column, both set to the text '0'. Adding another per-day column means adding a block of
        ' the same shape.
        Try
            cmd = New OleDbCommand("alter table dayssetup add column daysun text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dayssetup set daysun='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dayssetup add column suntime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dayssetup set suntime='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dayssetup add column daymon text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dayssetup set daymon='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dayssetup add column montime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dayssetup set montime='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dayssetup add column daytue text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dayssetup set daytue='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dayssetup add column tuetime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dayssetup set tuetime='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dayssetup add column daywes text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dayssetup set daywes='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dayssetup add column westime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dayssetup set westime='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dayssetup add column daythu text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dayssetup set daythu='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dayssetup add column thutime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dayssetup set thutime='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dayssetup add column dayfri text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dayssetup set dayfri='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dayssetup add column fritime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dayssetup set fritime='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dayssetup add column daysat text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dayssetup set daysat='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table dayssetup add column sattime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dayssetup set sattime='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' remarks is added last, but because every block catches its own failure, it is added
        ' whether or not the weekday blocks succeeded.
        Try
            cmd = New OleDbCommand("alter table dayssetup add column remarks text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update dayssetup set remarks='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Creates smssetting with ID, then adds a message template column sms and a tempid column,
    ''' using the same create-or-alter-then-fill pattern as the other methods here.
    ''' </summary>
    Public Sub smssetting()
        Try
            cmd = New OleDbCommand("create table smssetting (ID text(255));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update smssetting set ID='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table smssetting add column sms text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' The concatenation yields the template Dear [user]  inv date:[dt]  Inv No:[rcpt] Net
            ' Amount:[tot]. There are two spaces before inv date because both joined pieces carry
            ' one. The bracketed tokens are stored as literal text, and nothing in this method
            ' replaces them.
            cmd = New OleDbCommand("update smssetting set sms='" + "Dear [user] " + " inv date:" + "[dt]" + "  Inv No:[rcpt] Net Amount:[tot]" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table smssetting add column tempid text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update smssetting set tempid='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
      
    End Sub
    ''' <summary>
    ''' Creates riskbond with a username column and adds bedgroupname. Both are text, and each is
    ''' set to '0' only in the run that first adds it.
    ''' </summary>
    Public Sub riskbondsetup()
        Try
            cmd = New OleDbCommand("create table riskbond (username text(255));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update riskbond set username='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table riskbond add column bedgroupname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update riskbond set bedgroupname='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Builds userwork with text columns entrytype, workname, entryno, regno, accountname, username
    ''' and entrytime, a decimal totalamount, and two datetime columns, entrydate and systemdate.
    ''' </summary>
    Public Sub userworksetup()
        Try
            cmd = New OleDbCommand("create table userwork (entrytype text(255));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userwork set entrytype='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table userwork add column workname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userwork set workname='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table userwork add column entryno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userwork set entryno='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' entrydate has no follow-up UPDATE, so rows that exist when it is added get no value from
        ' this method; systemdate below is handled the same way.
        Try
            cmd = New OleDbCommand("alter table userwork add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table userwork add column regno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userwork set regno='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table userwork add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userwork set accountname='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' totalamount is the only numeric column in userwork, yet its starting value is
            ' written as the quoted text '0', the same form used for the text columns.
            cmd = New OleDbCommand("alter table userwork add column totalamount decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userwork set totalamount='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table userwork add column username text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userwork set username='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table userwork add column entrytime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update userwork set entrytime='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table userwork add column systemdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Unlike the other methods, this one creates no table. It only adds doctorfee and validedays
    ''' to an existing doctornameentry, so if that table is absent, both ALTERs throw and nothing
    ''' changes.
    ''' </summary>
    Public Sub doctornamesetup()

        Try
            cmd = New OleDbCommand("alter table doctornameentry add column doctorfee decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update doctornameentry set doctorfee='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table doctornameentry add column validedays decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update doctornameentry set validedays='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Creates doctorconsltantnameentry with a decimal serialno, then adds doctorname,
    ''' qualification, percentage, peramount, typeof, mob1, mob2, roomno, doctorfee and validedays.
    ''' The last two match the columns doctornamesetup adds to doctornameentry.
    ''' </summary>
    Public Sub doctorconsltantnamesetup()
        Try
            ' serialno is the table's only column at creation, and it is decimal rather than text
            ' like the first column of the other tables here.
            cmd = New OleDbCommand("create table doctorconsltantnameentry (serialno decimal);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update doctorconsltantnameentry set serialno='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table doctorconsltantnameentry add column doctorname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update doctorconsltantnameentry set doctorname='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table doctorconsltantnameentry add column qualification text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update doctorconsltantnameentry set qualification='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' percentage, peramount, doctorfee and validedays are decimal while the other added
            ' columns are text(255); all of them are set with the same quoted '0'.
            cmd = New OleDbCommand("alter table doctorconsltantnameentry add column percentage decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update doctorconsltantnameentry set percentage='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table doctorconsltantnameentry add column peramount decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update doctorconsltantnameentry set peramount='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table doctorconsltantnameentry add column typeof text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update doctorconsltantnameentry set typeof='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table doctorconsltantnameentry add column mob1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update doctorconsltantnameentry set mob1='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table doctorconsltantnameentry add column mob2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update doctorconsltantnameentry set mob2='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table doctorconsltantnameentry add column roomno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update doctorconsltantnameentry set roomno='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table doctorconsltantnameentry add column doctorfee decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update doctorconsltantnameentry set doctorfee='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table doctorconsltantnameentry add column validedays decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update doctorconsltantnameentry set validedays='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Creates api with api1, then makes sure api1, api2 and api3 exist, each text(255) with the
    ''' starting value '0'.
    ''' </summary>
    Public Sub apisetup()
        Try
            cmd = New OleDbCommand("create table api (api1 text(255));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update api set api1='" + "0" + "'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        ' The CREATE above already defines api1, so this ALTER throws whenever api came from that
        ' CREATE, and its UPDATE is skipped. This block only adds api1 to an api table that lacks
        ' it.
        Try
            cmd = New OleDbCommand("alter table api add column api1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' The & operator turns the integer 0 into the text 0, so the statement reads update
            ' api set api1='0', the same value the other methods build with +.
            cmd = New OleDbCommand("update api set api1='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' api2 and api3 do not depend on the api1 blocks, so they are still added to an existing
        ' api table even when both blocks above fail.
        Try
            cmd = New OleDbCommand("alter table api add column api2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update api set api2='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table api add column api3 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update api set api3='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

    End Sub

End Class
