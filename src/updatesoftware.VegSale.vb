' Brings the salegreenveg table up to the column layout the program expects, so it can run against
' either a new or an older database. One routine on the updatesoftware form sends OLE DB commands
' one after another through the shared cmd field on the shared connection cnt. Each command pair
' sits in its own Try block, so one failure does not stop the steps after it. The table must exist
' before any column can be added.
Imports System.Data.OleDb

Partial Public Class updatesoftware
    Inherits Form


#Region "sub routine to set the values"
    ''' <summary>
    ''' Can be called repeatedly: on a database that already has the table and every column, each
    ''' CREATE and ALTER throws, its empty Catch discards the error, and nothing changes. No
    ''' exception leaves this routine, so callers cannot tell which steps ran.
    ''' </summary>
    Sub salevegitablesetup()

        Try

            ' CREATE TABLE throws when salegreenveg already exists, which skips the entryno update
            ' below. The table is only created here, so every later ALTER depends on this block
            ' having run at some point.
            cmd = New OleDbCommand("create table salegreenveg (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            ' A freshly created table has no rows, so this UPDATE changes nothing on a first run.
            cmd = New OleDbCommand("update salegreenveg set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try

            ' Every column below uses this ALTER-then-UPDATE pair. If the column already exists,
            ' the ALTER throws and the UPDATE is skipped, so stored values are not overwritten
            ' with the default. If the ALTER succeeds, the UPDATE fills the new, empty column on
            ' each existing row.
            cmd = New OleDbCommand("alter table salegreenveg add column entrydate date", cnt)
            cmd.ExecuteNonQuery()
            ' If this UPDATE throws, the column added above stays in place with its rows unfilled.
            ' A later run will not retry it, because the ALTER will then fail first.
            cmd = New OleDbCommand("update salegreenveg set entrydate='0'", cnt)
            cmd.ExecuteNonQuery()
            ' This call runs only after both commands succeed, and anything it throws ends in the
            ' same empty Catch.
            reader.Close()
        Catch ex As Exception
        End Try

        Try

            ' Text columns are declared text(225) and get the string '0' as their default.
            cmd = New OleDbCommand("alter table salegreenveg add column accountname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            cmd = New OleDbCommand("alter table salegreenveg add column mobileno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set mobileno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            cmd = New OleDbCommand("alter table salegreenveg add column address1 text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set address1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            cmd = New OleDbCommand("alter table salegreenveg add column invno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set invno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            cmd = New OleDbCommand("alter table salegreenveg add column vanno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set vanno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            cmd = New OleDbCommand("alter table salegreenveg add column transportname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set transportname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            cmd = New OleDbCommand("alter table salegreenveg add column mode text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set mode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            cmd = New OleDbCommand("alter table salegreenveg add column person text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set person='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            ' Number columns such as totalamt are back-filled with the quoted value '0'. The
            ' number that gets stored depends on the provider converting that text.
            cmd = New OleDbCommand("alter table salegreenveg add column totalamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set totalamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            cmd = New OleDbCommand("alter table salegreenveg add column totaldisamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set totaldisamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            cmd = New OleDbCommand("alter table salegreenveg add column totaltaxamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set totaltaxamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            cmd = New OleDbCommand("alter table salegreenveg add column totalnetamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set totalnetamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            cmd = New OleDbCommand("alter table salegreenveg add column username text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set username='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            ' Example: if the table already ends at username, every block up to here fails at its
            ' ALTER and changes nothing. This block and each one after it add their column and set
            ' it to 0 on all existing rows.
            cmd = New OleDbCommand("alter table salegreenveg add column transportamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set transportamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            cmd = New OleDbCommand("alter table salegreenveg add column carringamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set carringamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            cmd = New OleDbCommand("alter table salegreenveg add column gaddiamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set gaddiamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            cmd = New OleDbCommand("alter table salegreenveg add column labouramt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set labouramt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            cmd = New OleDbCommand("alter table salegreenveg add column otheramt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set otheramt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            cmd = New OleDbCommand("alter table salegreenveg add column fareamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set fareamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            ' The two heading columns get readable labels, 'Fare' and 'Carring', as their defaults
            ' instead of '0'.
            cmd = New OleDbCommand("alter table salegreenveg add column fareheadingname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set fareheadingname='Fare'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            cmd = New OleDbCommand("alter table salegreenveg add column carringheadingname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set carringheadingname='Carring'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try

            ' entrytype is back-filled with 'SALE-VEG', so every row already in the table when
            ' this column appears gets that value.
            cmd = New OleDbCommand("alter table salegreenveg add column entrytype text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set entrytype='SALE-VEG'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            cmd = New OleDbCommand("alter table salegreenveg add column billnotes text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set billnotes='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try

            ' To add a column, append another Try block of the same shape after this one. Existing
            ' steps stay unchanged, and older databases gain the column on their next run.
            cmd = New OleDbCommand("alter table salegreenveg add column roundedoffamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salegreenveg set roundedoffamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

    End Sub
#End Region

End Class
