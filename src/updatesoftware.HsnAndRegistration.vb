' Brings a database schema up to date through the shared OleDb connection cnt by creating tables
' and adding columns that older databases lack. Each method covers one table and runs a fixed list
' of steps, each in its own Try with an empty Catch. A step that fails because the table or column
' already exists is skipped silently, and the following steps still run. A column's default is
' written right after its ALTER succeeds, so existing rows get a value only in the run that adds
' the column. All steps reuse the shared cmd field, and cnt must already be open; otherwise every
' command throws and the methods change nothing, with no sign of it.
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ensures table opticalmaster with a text column cyl3 and can be called on every run. On a
    ''' fresh database the CREATE succeeds and the ALTER below then fails on the existing column. On
    ''' an older database the CREATE fails and the ALTER adds cyl3 only if it is missing.
    ''' </summary>
    Public Sub opticalmastername()
        Try
            cmd = New OleDb.OleDbCommand("create table opticalmaster (cyl3 text(255));", cnt)
            cmd.ExecuteNonQuery()
            ' Right after the CREATE the table has no rows, so this UPDATE changes nothing;
            ' defaults only reach rows that existed before a column was added.
            cmd = New OleDb.OleDbCommand("update opticalmaster set cyl3='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' Reached whether or not the CREATE worked. If cyl3 already exists the ALTER throws
            ' and the UPDATE is skipped, so stored cyl3 values are not reset to '0' on later runs.
            cmd = New OleDb.OleDbCommand("alter table opticalmaster add column cyl3 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update opticalmaster set cyl3='0'", cnt)
            cmd.ExecuteNonQuery()
            ' Closes the shared reader field after both commands; because it is last in the Try,
            ' anything it throws is caught only after the column and its default are already in
            ' place.
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Ensures table hsnsaccodename and its columns, with text and Number columns defaulting to '0'
    ''' and goodstype to 'Goods'. The blocks are independent: a database that already has some of
    ''' these columns gains only the missing ones, and a failed ALTER does not stop the later
    ''' blocks.
    ''' </summary>
    Public Sub hsnsaccodelist()
        Try
            ' The table is created with hsnsaccode alone; every other column comes from the ALTER
            ' blocks below, which also run on this first call because none of those columns exist
            ' yet.
            cmd = New OleDb.OleDbCommand("create table hsnsaccodename (hsnsaccode text(255));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update hsnsaccodename set hsnsaccode='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' Fails once hsnsaccode exists, either from the CREATE above or from an earlier run,
            ' so the '0' default is applied only to rows of a table that lacked the column.
            cmd = New OleDb.OleDbCommand("alter table hsnsaccodename add column hsnsaccode text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update hsnsaccodename set hsnsaccode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' shortname and unitname follow the same pattern: text(255) columns whose older rows
            ' receive '0' only in the run that adds them.
            cmd = New OleDb.OleDbCommand("alter table hsnsaccodename add column shortname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update hsnsaccodename set shortname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table hsnsaccodename add column unitname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update hsnsaccodename set unitname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' sgstper, cgstper, igstper, cessper and cessamt are Number columns, yet their
            ' defaults are sent as the quoted text '0'. If the engine refuses that, only the
            ' UPDATE fails; the ALTER has already run, so the column stays added without a
            ' default.
            cmd = New OleDb.OleDbCommand("alter table hsnsaccodename add column sgstper Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update hsnsaccodename set sgstper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table hsnsaccodename add column cgstper Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update hsnsaccodename set cgstper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table hsnsaccodename add column igstper Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update hsnsaccodename set igstper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table hsnsaccodename add column cessper Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update hsnsaccodename set cessper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table hsnsaccodename add column cessamt Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update hsnsaccodename set cessamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table hsnsaccodename add column goodstype text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' Unlike the other columns of this table, goodstype is filled with 'Goods' rather than
            ' '0', so rows that predate the column hold 'Goods'.
            cmd = New OleDb.OleDbCommand("update hsnsaccodename set goodstype='Goods'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Ensures table evlazosearchentry and its columns. The defaults here are fixed phrases rather
    ''' than '0'. Each one is written only in the run that adds its column.
    ''' </summary>
    Public Sub helpoptionsearch()
        ' A fresh database gets the table and namewise here, and an older table missing namewise
        ' gets it from the next block. In both cases the UPDATE right after the CREATE meets an
        ' empty table.
        Try
            cmd = New OleDb.OleDbCommand("create table evlazosearchentry (namewise text(255));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update evlazosearchentry set namewise='item name'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' Throws whenever namewise already exists, which is the case straight after a
            ' successful CREATE, so the UPDATE below runs only for an older table that lacked the
            ' column.
            cmd = New OleDb.OleDbCommand("alter table evlazosearchentry add column namewise text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update evlazosearchentry set namewise='item name'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table evlazosearchentry add column onlinelinkwise text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update evlazosearchentry set onlinelinkwise='evlazo product name entry'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table evlazosearchentry add column workingpath text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update evlazosearchentry set workingpath='Open Software'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Ensures table registrationprevies with [group] plus 27 further columns added by separate
    ''' ALTER blocks. The steps run top to bottom, a failure in one does not stop the next, and a
    ''' rerun on a complete table changes no data because every ALTER throws before its UPDATE.
    ''' </summary>
    Public Sub registrationprevies()
        Try
            ' group is written as [group] because GROUP is a reserved SQL word; without the
            ' brackets both this CREATE and the UPDATE would fail to parse.
            cmd = New OleDb.OleDbCommand("create table registrationprevies ([group] text(255));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set [group]='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' regdate is a datetime column. Its default is built by concatenating the integer 0,
            ' which yields the statement "update registrationprevies set regdate=0", an unquoted
            ' numeric value rather than a text literal.
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column regdate datetime", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set regdate=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' regid and the first patientno use the unquoted form, which yields "set regid=0".
            ' Most later Number columns, such as viewfee and cashreceive, use the quoted form,
            ' which yields "set viewfee='0'".
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column regid Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set regid=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column refby text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set refby='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column typeofpatient text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set typeofpatient='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column patientno Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set patientno=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column age text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' age is a text column defaulting to 'Y' instead of '0'. The agemonth and ageday
            ' columns are added further down as separate Number columns.
            cmd = New OleDb.OleDbCommand("update registrationprevies set age='Y'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Adds patientno again. Once the block above has created it, this ALTER throws on the
            ' existing column and its UPDATE with '0' never runs, so stored patientno values are
            ' left untouched by this step.
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column patientno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set patientno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column maritalstatus text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set maritalstatus='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column username text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set username='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column entrytime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set entrytime='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column spo2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set spo2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column prbpm text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set prbpm='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' viewfee is a Number column filled with the quoted '0'. If that UPDATE is rejected,
            ' the column still exists and its older rows keep no value.
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column viewfee number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set viewfee='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column titlename text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set titlename='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column countryname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set countryname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column manualregno text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' Concatenating "'" & 0 & "'" produces "manualregno='0'", the same SQL as writing '0'
            ' directly. This quoted form is used by every remaining block to the end of the
            ' method, whether the column is text or Number.
            cmd = New OleDb.OleDbCommand("update registrationprevies set manualregno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' cashreceive, otherreceive, regbillno, balanceamt, agemonth, ageday, disamt and
            ' disper are Number columns, while othertype, chddno, righteye and lefteye are
            ' text(255); all of them receive the same quoted '0'.
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column cashreceive number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set cashreceive='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column otherreceive number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set otherreceive='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column othertype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set othertype='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column chddno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set chddno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column regbillno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set regbillno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column balanceamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set balanceamt='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column agemonth number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set agemonth='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column ageday number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set ageday='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' righteye and lefteye are text columns, so the '0' stored in older rows is a string,
            ' unlike the Number columns disamt and disper that follow.
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column righteye text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set righteye='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column lefteye text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set lefteye='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column disamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set disamt='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table registrationprevies add column disper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update registrationprevies set disper='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            ' Closes the shared reader last. The method then returns with whatever columns it
            ' managed to add, and because every Catch is empty the caller learns nothing about
            ' which steps failed.
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub


End Class
