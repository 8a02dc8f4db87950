' Brings an existing database up to the schema the program expects by adding columns to the
' companyinfo, login and taxentry tables and seeding each new column with a default value. Every
' step runs on the shared cmd object over the open cnt connection. Each step is an ALTER (or
' CREATE) followed by an UPDATE inside its own Try, so a failure in one step never stops the later
' ones. The methods can be called on every start, because on a database that is already up to date
' each ALTER fails and its block is skipped.
Imports System.Data.OleDb
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    Dim pcname As String

    ''' <summary>
    ''' Each of the sixteen blocks adds one companyinfo column and then fills that column on every
    ''' existing row. If the column already exists, the ALTER throws and the UPDATE after it is
    ''' skipped, so values already saved are not overwritten. The empty Catch also hides any other
    ''' failure, such as a closed connection.
    ''' </summary>
    Public Sub companysetup()
        Try
            cmd = New OleDb.OleDbCommand("alter table companyinfo add column todate DateTime", cnt)
            cmd.ExecuteNonQuery()
            ' The date is built as a day/month/year string; for example, day 5 of month 3 becomes
            ' "05/03/" followed by the four-digit year. The database must convert that text to the
            ' new DateTime column.
            cmd = New OleDb.OleDbCommand("update companyinfo set todate='" & Now.ToString("dd/MM/yyyy") & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' Same pattern as todate: fromdate is seeded with today's date only on the run that
            ' creates the column.
            cmd = New OleDb.OleDbCommand("alter table companyinfo add column fromdate DateTime", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update companyinfo set fromdate='" & Now.ToString("dd/MM/yyyy") & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        'companyinfo table field
        Try
            ' The default values seeded here and below are fixed placeholder text that the user is
            ' expected to replace later.
            cmd = New OleDb.OleDbCommand("alter table companyinfo add column pcname CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update companyinfo set pcname='pc'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table companyinfo add column ipinfo CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update companyinfo set ipinfo='ipinfo'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table companyinfo add column emailid CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update companyinfo set emailid='@gmail.com'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table companyinfo add column website CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update companyinfo set website='www.websitename.com'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table companyinfo add column regno CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update companyinfo set regno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table companyinfo add column mobileno CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update companyinfo set mobileno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table companyinfo add column cityname CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update companyinfo set cityname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table companyinfo add column statename CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update companyinfo set statename='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table companyinfo add column personname CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update companyinfo set personname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' This column is numeric, unlike the text columns around it, yet the UPDATE supplies
            ' '0' as a quoted literal that the database must convert to a number.
            cmd = New OleDb.OleDbCommand("alter table companyinfo add column totalactiveno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update companyinfo set totalactiveno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table companyinfo add column upiidno CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update companyinfo set upiidno='@ybl'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table companyinfo add column payername CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update companyinfo set payername='sample payer'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table companyinfo add column companygstno CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update companyinfo set companygstno='COMPANYGSTNO'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table companyinfo add column companydlno CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update companyinfo set companydlno='companydlno'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' This is the last companyinfo block. Because each block runs on its own, a database
            ' missing only some of these columns gains just those columns and their defaults.
            cmd = New OleDb.OleDbCommand("alter table companyinfo add column companyfssaino CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update companyinfo set companyfssaino='companyfassino'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' AddOwnedForm makes Conpanyheadear an owned form of this window. It then stays above this
    ''' window and is minimized and closed together with it, and Show opens it without blocking this
    ''' form.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.AddOwnedForm(Conpanyheadear)
        Conpanyheadear.Show()


    End Sub


    ''' <summary>
    ''' Adds the type column to login. Only on the run that creates it, every existing login is
    ''' marked 'user'; on later runs the ALTER fails and the existing values are kept.
    ''' </summary>
    Public Sub loginsetting()
        Try
            cmd = New OleDb.OleDbCommand("alter table login add column type CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update login set type='user'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Makes sure the taxentry table exists and has the taxper and taxtype columns. Each of the
    ''' three steps is guarded on its own, so the method works whether the table is missing, partly
    ''' built or complete.
    ''' </summary>
    Public Sub gsttaxsetup()
        '======gst table========
        Try
            ' On a new database this creates the table with taxper already present. The UPDATE
            ' that follows then matches zero rows, because the new table is empty.
            cmd = New OleDb.OleDbCommand("create table taxentry (taxper number);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update taxentry set taxper='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' This ALTER succeeds only when taxentry existed before without taxper. After the
            ' CREATE above it throws because the column is already there, so the UPDATE is
            ' skipped.
            cmd = New OleDb.OleDbCommand("alter table taxentry add column taxper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update taxentry set taxper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' Adds taxtype and labels every existing tax row 'GST'. As with the other blocks, this
            ' happens only on the run that adds the column, and a freshly created table has no
            ' rows to label.
            cmd = New OleDb.OleDbCommand("alter table taxentry add column taxtype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update taxentry set taxtype='GST'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub

End Class
