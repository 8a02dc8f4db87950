' Creates or extends three tables through the form's shared connection cnt and command cmd, giving
' each table or column its own Try block so that one failing step cannot stop the rest. A block
' runs a CREATE TABLE or ALTER TABLE ADD COLUMN, then usually an UPDATE that writes '0' into that
' column for every existing row. If the DDL throws, for example because the table or column
' already exists, the UPDATE in that block is skipped. A second run therefore leaves existing data
' alone and adds only the columns still missing. The three methods share no state beyond cmd, cnt
' and reader, so they can run in any order, but each needs cnt to be open.
Imports System.Data.OleDb
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up vaccinecerentry, first creating it with only regno and then adding the other columns
    ''' one by one, so an older table that lacks some of them gets just those.
    ''' </summary>
    Public Sub vaccinecertificatesetup()
        ' Every Catch below is empty, so any failure is silent. That includes a closed connection,
        ' because ExecuteNonQuery then throws in each block and the method returns having changed
        ' nothing.
        Try
            ''for vaccine

            cmd = New OleDb.OleDbCommand("create table vaccinecerentry (regno text(225));", cnt)
            cmd.ExecuteNonQuery()
            ' Right after the CREATE the table has no rows, so this UPDATE touches nothing. It
            ' runs only when the CREATE succeeded, because an existing table makes the CREATE
            ' throw first.
            cmd = New OleDb.OleDbCommand("update vaccinecerentry set regno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        ' The column blocks still run when the CREATE above failed, which is how a table that
        ' already exists gains new columns.
        Try
            cmd = New OleDb.OleDbCommand("alter table vaccinecerentry add column entryno decimal", cnt)
            cmd.ExecuteNonQuery()
            ' This backfills only the column just added. For example, if the table already holds 4
            ' rows and lacks entryno, the ALTER adds it and this sets entryno to '0' in all 4 rows
            ' while the other columns stay unchanged.
            cmd = New OleDb.OleDbCommand("update vaccinecerentry set entryno='0'", cnt)
            cmd.ExecuteNonQuery()

            ' This runs only after both commands succeed, and any exception it raises falls into
            ' the same empty Catch. That happens after the ALTER and UPDATE have already run, so
            ' the schema change stands either way.
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The UPDATE below is a separate statement from the ALTER. If it fails, the entrydate
            ' column still exists and existing rows are not given '0'.
            cmd = New OleDb.OleDbCommand("alter table vaccinecerentry add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update vaccinecerentry set entrydate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The column names here, including patinetname, are the exact names stored in the
            ' table, so any code that reads these columns must spell them the same way.
            cmd = New OleDb.OleDbCommand("alter table vaccinecerentry add column patinetname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update vaccinecerentry set patinetname='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table vaccinecerentry add column passportno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update vaccinecerentry set passportno='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table vaccinecerentry add column batchno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update vaccinecerentry set batchno='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' expdate is added as text rather than a date type, so it holds whatever string is
            ' written to it, and '0' on backfill.
            cmd = New OleDb.OleDbCommand("alter table vaccinecerentry add column expdate text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update vaccinecerentry set expdate='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' vaccinename is the last column added. A table created fresh ends up with regno
            ' followed by the seven added columns in this order.
            cmd = New OleDb.OleDbCommand("alter table vaccinecerentry add column vaccinename text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update vaccinecerentry set vaccinename='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Builds opdtestdetails in the same create-then-add-columns pattern, using number columns for
    ''' regno, regbillno and entryno.
    ''' </summary>
    Public Sub opdtestnamedetails()
        Try
            ' If this CREATE succeeds, the following UPDATE runs against an empty table and
            ' changes no rows.
            cmd = New OleDb.OleDbCommand("create table opdtestdetails (regno number);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update opdtestdetails set regno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' Each ALTER is independent, so a table missing only regbillno gains that column while
            ' the later blocks fail quietly on columns it already has.
            cmd = New OleDb.OleDbCommand("alter table opdtestdetails add column regbillno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update opdtestdetails set regbillno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opdtestdetails add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update opdtestdetails set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table opdtestdetails add column testname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update opdtestdetails set testname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Unlike the other columns, entrydate gets no backfill UPDATE. Existing rows keep
            ' whatever value the database engine gives a newly added column.
            cmd = New OleDb.OleDbCommand("alter table opdtestdetails add column entrydate date", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Builds testnameerpimport as an id column followed by ascno and a run of text(255) columns
    ''' covering test names, units, default values, male, female and child ranges, and two remarks
    ''' fields.
    ''' </summary>
    Public Sub testnameerpimport()
        Try
            ' id and ascno are decimal while every other column in this table is text(255), so the
            ' range values such as malelower and maleupper are stored as strings.
            cmd = New OleDb.OleDbCommand("create table testnameerpimport (id decimal);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameerpimport set id='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' On the first run the table is empty and these backfills change nothing. They only
            ' matter when the table exists from an earlier run without the column.
            cmd = New OleDb.OleDbCommand("alter table testnameerpimport add column ascno decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameerpimport set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameerpimport add column testgroupname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameerpimport set testgroupname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameerpimport add column testname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameerpimport set testname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameerpimport add column unitname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameerpimport set unitname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameerpimport add column defultvalue text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameerpimport set defultvalue='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The value, lower and upper columns are added in groups of three for each of male,
            ' female, male child and female child. Each group is added separately, so a partly
            ' upgraded table gains only the members it lacks.
            cmd = New OleDb.OleDbCommand("alter table testnameerpimport add column malevalue text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameerpimport set malevalue='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameerpimport add column malelower text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameerpimport set malelower='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameerpimport add column maleupper text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameerpimport set maleupper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameerpimport add column femalevalue text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameerpimport set femalevalue='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameerpimport add column femalelower text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameerpimport set femalelower='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameerpimport add column femaleupper text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameerpimport set femaleupper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' malechaildvalue is the exact column name, which differs from the malechild spelling
            ' of its neighbours, so queries must use it as written.
            cmd = New OleDb.OleDbCommand("alter table testnameerpimport add column malechaildvalue text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameerpimport set malechaildvalue='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameerpimport add column malechildlower text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameerpimport set malechildlower='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameerpimport add column malechildupper text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameerpimport set malechildupper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameerpimport add column femalechildvalue text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameerpimport set femalechildvalue='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameerpimport add column femalechildlower text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameerpimport set femalechildlower='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table testnameerpimport add column femalechildupper text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameerpimport set femalechildupper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' remarks1 and remarks2 close the table, and like every block here, each is skipped
            ' without a message if its column already exists.
            cmd = New OleDb.OleDbCommand("alter table testnameerpimport add column remarks1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameerpimport set remarks1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' After this last block, reader.Close has run only in the blocks where both commands
            ' succeeded. On a fully upgraded table no block gets that far, so it does not run at
            ' all.
            cmd = New OleDb.OleDbCommand("alter table testnameerpimport add column remarks2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update testnameerpimport set remarks2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
