' Brings an OleDb database schema up to date for test-name, test-group and enquiry records. Each
' routine creates its table, then adds the columns one statement at a time. All three routines
' share the form's cnt connection and cmd command field. cnt must already be open: every failure
' is swallowed, so on a closed connection the routines return with the schema unchanged. Each step
' has its own Try block, so an existing table or column fails only that step and the routines can
' run again on new and existing databases.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Microsoft.Office.Core
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the testnameerp table. The create statement supplies the id column, then ascno and a
    ''' long run of text and Memo columns are added one after another. Each is added with an alter
    ''' statement followed by an update that fills rows already in the table with '0'.
    ''' </summary>
    Sub testnameentrynewerp() 'ERP new table added 30-09-2017 
        Try
            ' If the table already exists, this create throws and the catch swallows it. The
            ' update below is then skipped, so ids in existing rows are not reset. On a freshly
            ' created table the update changes zero rows because the table is empty.
            cmd = New OleDbCommand("create table testnameerp (id decimal);", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set id='0'", cnt)
            cmd.ExecuteNonQuery()

        Catch ex As Exception

        End Try
        Try
            ' Every block below follows this pattern. The update sits after the alter in the same
            ' Try, so it runs only when the column was actually added. On a rerun the alter throws
            ' because the column exists, and stored values survive. When the column is new, rows
            ' already in the table get '0' instead of being left empty.
            cmd = New OleDbCommand("alter table testnameerp add column ascno decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            ' reader.Close() runs after both commands, so anything it raises lands in the empty
            ' catch only after the column has been added and filled.
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            ' A text(255) column holds at most 255 characters. Values that can be longer go into
            ' Memo columns, such as malevalue further down.
            cmd = New OleDbCommand("alter table testnameerp add column testgroupname text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set testgroupname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column testname text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set testname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column unitname text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set unitname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try


        Try
            ' The column is created with exactly the spelling in this string. Changing the string
            ' would add a second column on databases that already have this one, not rename it,
            ' and the old column would stay in place.
            cmd = New OleDbCommand("alter table testnameerp add column defultvalue text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set defultvalue='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            ' The value columns for male, female, male child and female child are Memo, so they
            ' are not capped at 255 characters. Their lower and upper companions are text(255).
            cmd = New OleDbCommand("alter table testnameerp add column malevalue Memo", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set malevalue='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            ' The lower and upper pair follows the value column. The same three-column group
            ' repeats for female, male child and female child, each column in its own block.
            cmd = New OleDbCommand("alter table testnameerp add column malelower text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set malelower='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column maleupper text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set maleupper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column femalevalue Memo", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set femalevalue='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column femalelower text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set femalelower='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column femaleupper text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set femaleupper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            ' This column is spelled malechaildvalue, while its companions below are
            ' malechildlower and malechildupper. Each name has to be used exactly as written here.
            cmd = New OleDbCommand("alter table testnameerp add column malechaildvalue Memo", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set malechaildvalue='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column malechildlower text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set malechildlower='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column malechildupper text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set malechildupper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column femalechildvalue Memo", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set femalechildvalue='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column femalechildlower text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set femalechildlower='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column femalechildupper text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set femalechildupper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            ' remarks1 is Memo, while remarks2 and the testremarks columns that follow are
            ' text(255).
            cmd = New OleDbCommand("alter table testnameerp add column remarks1 Memo", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set remarks1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column remarks2 text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set remarks2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column testmethod text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set testmethod='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            ' testremarks1 through testremarks12 are twelve identical blocks. A further column
            ' means copying one block with both statements renamed. It must keep its own Try, so a
            ' failure cannot stop the steps after it.
            cmd = New OleDbCommand("alter table testnameerp add column testremarks1 text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set testremarks1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column testremarks2 text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set testremarks2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column testremarks3 text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set testremarks3='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column testremarks4 text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set testremarks4='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column testremarks5 text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set testremarks5='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column testremarks6 text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set testremarks6='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column testremarks7 text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set testremarks7='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column testremarks8 text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set testremarks8='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column testremarks9 text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set testremarks9='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column testremarks10 text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set testremarks10='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column testremarks11 text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set testremarks11='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testnameerp add column testremarks12 text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testnameerp set testremarks12='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Sets up testgroupname with id, groupname, titlename, rateper and printfomatename. It uses
    ''' the same create-then-alter pattern, where a failing step is skipped and the remaining steps
    ''' still run.
    ''' </summary>
    Sub testgroupnamesetup() 'ERP new table added 30-09-2017 
        Try
            ' Fails harmlessly when the table exists. The catch then lets the alters below run, so
            ' any of these columns missing from an existing table are still added.
            cmd = New OleDbCommand("create table testgroupname (id decimal);", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testgroupname set id='0'", cnt)
            cmd.ExecuteNonQuery()


        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testgroupname add column groupname text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testgroupname set groupname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testgroupname add column titlename text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testgroupname set titlename='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            ' rateper is the only numeric column added to this table; the other added columns are
            ' text(255).
            cmd = New OleDbCommand("alter table testgroupname add column rateper decimal", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testgroupname set rateper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table testgroupname add column printfomatename text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update testgroupname set printfomatename='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Sets up enqueryentry. Its first column is entryno rather than id, and it gains date, time,
    ''' customer contact, description, item and follow-up fields through separate alter steps.
    ''' </summary>
    Sub enqueryentrysetup() 'ERP new table added 30-09-2017 
        Try
            ' Unlike the other two tables, the key column made by this create is entryno. When the
            ' table already exists, the update is skipped, so stored entry numbers are untouched.
            cmd = New OleDbCommand("create table enqueryentry (entryno decimal);", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update enqueryentry set entryno='0'", cnt)
            cmd.ExecuteNonQuery()


        Catch ex As Exception

        End Try

        Try
            ' entrydate and nextvisitdate are datetime columns. entrytime, added next, is
            ' text(255), so times are kept as strings separate from the date.
            cmd = New OleDbCommand("alter table enqueryentry add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update enqueryentry set entrydate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table enqueryentry add column entrytime text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update enqueryentry set entrytime='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table enqueryentry add column customername text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update enqueryentry set customername='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            ' customermobno is text(255) rather than numeric, so stored values keep any leading
            ' zeros and formatting characters exactly as entered.
            cmd = New OleDbCommand("alter table enqueryentry add column customermobno text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update enqueryentry set customermobno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table enqueryentry add column enquerydescription text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update enqueryentry set enquerydescription='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table enqueryentry add column customeraddress1 text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update enqueryentry set customeraddress1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table enqueryentry add column customercityname text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update enqueryentry set customercityname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table enqueryentry add column itemdetails text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update enqueryentry set itemdetails='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
      
        Try
            ' An added column goes to the end of an existing table. A database created from
            ' scratch gets the columns in the order of these blocks, but an existing table that
            ' lacked nextvisitdate gets it after columns added on earlier runs.
            cmd = New OleDbCommand("alter table enqueryentry add column nextvisitdate datetime", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update enqueryentry set nextvisitdate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            ' personname is the last step. Any further column belongs in a new Try block after
            ' this one, so the earlier steps keep their order and a failure in the new block stays
            ' isolated.
            cmd = New OleDbCommand("alter table enqueryentry add column personname text(255)", cnt)
            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update enqueryentry set personname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try

    End Sub

End Class
