' Upgrades an existing Access database in place by adding columns to three tables, birthcer,
' deathcer and registrationsetup, and giving each row already present a starting value. The three
' methods share the form's cnt connection, cmd command and reader fields rather than creating
' their own, so cnt has to be open before any of them is called. Within each method every column
' is handled by an ALTER followed by an UPDATE, and the UPDATE depends on the ALTER having just
' created the column. The methods touch different tables and do not read each other's results, so
' they can be called in any order and repeated without an error reaching the caller.
Imports System.Data.OleDb

Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds five text columns to birthcer and sets them to '0' on every existing row. cnt must
    ''' already be open. On a closed connection every command throws, each Catch swallows the error,
    ''' and the method returns without changing anything.
    ''' </summary>
    Public Sub birthcer()

        ' Each column has its own Try, so a failure stops only that column and the next block
        ' still runs. If the column already exists, the ALTER throws and the UPDATE is skipped, so
        ' running the upgrade again never resets values already stored.
        Try
            ' text(255) limits each value in this column to 255 characters.
            cmd = New OleDbCommand("alter table birthcer add column cityname text(255)", cnt)
            ' The command is given no transaction, so once this ALTER succeeds the new column
            ' stays even if a later statement in the method fails.
            cmd.ExecuteNonQuery()
            ' The number 0 is concatenated into the quoted literal, giving update birthcer set
            ' cityname='0'. With no WHERE clause every existing row is set. Rows inserted later
            ' get Null unless the insert supplies the column, because the ALTER declares no
            ' default.
            cmd = New OleDbCommand("update birthcer set cityname='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            ' reader is a shared field that neither command here opened. The call comes after both
            ' statements, so if it throws, for example because reader is Nothing, the Catch
            ' absorbs it and the column and its seed values are already in place.
            reader.Close()
        Catch ex As Exception

        End Try
        ' The seed runs only in the pass that creates the column: if the ALTER succeeds and the
        ' UPDATE then fails, a later run finds the column present, its ALTER throws, and the
        ' existing rows keep Null in that column.
        Try
            cmd = New OleDbCommand("alter table birthcer add column statename text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update birthcer set statename='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        ' countryname is also added to deathcer and registrationsetup further down; each is a
        ' separate column in its own table, so a failure here does not stop the others.
        Try
            cmd = New OleDbCommand("alter table birthcer add column countryname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update birthcer set countryname='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        ' weightkggrm and heightcm are declared as text like the other columns, so anything stored
        ' in them is a string and the seed is the one-character string '0', not a numeric zero.
        Try
            cmd = New OleDbCommand("alter table birthcer add column weightkggrm text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update birthcer set weightkggrm='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table birthcer add column heightcm text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update birthcer set heightcm='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as birthcer, for eleven deathcer columns that are all seeded with '0'. Columns
    ''' that already exist are left with their current data because their UPDATE never runs.
    ''' </summary>
    Public Sub deathcer()
        ' If the deathcer table does not exist, every ALTER in this method throws and all eleven
        ' blocks are skipped with nothing changed.
        Try
            cmd = New OleDbCommand("alter table deathcer add column distname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update deathcer set distname='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table deathcer add column statename text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update deathcer set statename='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table deathcer add column countryname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update deathcer set countryname='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Worked case: on a database where distname, statename and countryname were added by
            ' an earlier run but deathtime is new, the first three blocks throw at their ALTER and
            ' keep their data, and this block adds deathtime and sets it to '0' on every row.
            cmd = New OleDbCommand("alter table deathcer add column deathtime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update deathcer set deathtime='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table deathcer add column husbandname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update deathcer set husbandname='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table deathcer add column patienttype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update deathcer set patienttype='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table deathcer add column aadharno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update deathcer set aadharno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' otheridno and otheridnotype are separate blocks, so one can be added and seeded
            ' while the other fails.
            cmd = New OleDbCommand("alter table deathcer add column otheridno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update deathcer set otheridno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table deathcer add column otheridnotype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update deathcer set otheridnotype='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table deathcer add column remarks text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update deathcer set remarks='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table deathcer add column patientdisgnosis text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update deathcer set patientdisgnosis='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Adds the registration-settings columns. Most are seeded with 'Y' or 'N'; Spo2, prbpm,
    ''' defulttitle, rename and lename get other text instead. The UPDATE has no WHERE clause, so
    ''' every row in registrationsetup receives the same value.
    ''' </summary>
    Public Sub regsetup()
        ' Each value below is joined into the SQL as a literal, so 'Y' gives update
        ' registrationsetup set add2='Y'; none of the literals contain a quote character, so the
        ' quoting stays balanced.
        Try
            cmd = New OleDbCommand("alter table registrationsetup add column add2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registrationsetup set add2='" & "Y" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table registrationsetup add column age CHAR(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registrationsetup set age='" & "Y" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table registrationsetup add column defultsaveprint text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registrationsetup set defultsaveprint='" & "Y" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Seeds differ by column: add2, age, defultsaveprint, regfeereplacedr and
            ' regformopentype get 'Y', while the other flag columns such as this one get 'N'.
            cmd = New OleDbCommand("alter table registrationsetup add column manualregno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registrationsetup set manualregno='" & "N" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table registrationsetup add column opdprint text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registrationsetup set opdprint='" & "N" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table registrationsetup add column meritalstatus text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registrationsetup set meritalstatus='" & "N" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table registrationsetup add column countryname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registrationsetup set countryname='" & "N" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' spo2andprbpm is a column apart from the Spo2 and prbpm columns added further down;
            ' it holds the flag 'N', while those two receive display text.
            cmd = New OleDbCommand("alter table registrationsetup add column spo2andprbpm text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registrationsetup set spo2andprbpm='" & "N" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table registrationsetup add column autoregno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registrationsetup set autoregno='" & "N" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The column is added as Spo2 but updated as spo2. Access matches column names without
            ' regard to case, so both statements refer to the same column.
            cmd = New OleDbCommand("alter table registrationsetup add column Spo2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' The value written is the text Spo2 itself rather than a Y/N flag.
            cmd = New OleDbCommand("update registrationsetup set spo2='" & "Spo2" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table registrationsetup add column prbpm text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' The trailing dot is part of the stored value, so the column holds exactly 'PRBPM.'.
            cmd = New OleDbCommand("update registrationsetup set prbpm='" & "PRBPM." & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' patientnomanual and autopatientnooff both start as 'N'; they are separate columns,
            ' and each block succeeds or fails on its own.
            cmd = New OleDbCommand("alter table registrationsetup add column patientnomanual text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registrationsetup set patientnomanual='" & "N" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table registrationsetup add column autopatientnooff text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registrationsetup set autopatientnooff='" & "N" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' defulttitle, rename and lename hold text rather than flags, so existing rows start
            ' with 'Mr', 'RE-' and 'LE-' respectively.
            cmd = New OleDbCommand("alter table registrationsetup add column defulttitle text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registrationsetup set defulttitle='" & "Mr" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table registrationsetup add column rename text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registrationsetup set rename='" & "RE-" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table registrationsetup add column lename text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registrationsetup set lename='" & "LE-" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' If registrationsetup has no rows, each UPDATE affects zero rows and the new columns
            ' stay empty; rows added afterwards get Null unless their insert supplies a value.
            cmd = New OleDbCommand("alter table registrationsetup add column previesyearregno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registrationsetup set previesyearregno='" & "N" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table registrationsetup add column regfeereplacedr text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registrationsetup set regfeereplacedr='" & "Y" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table registrationsetup add column citynameshowhide text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registrationsetup set citynameshowhide='" & "N" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table registrationsetup add column statenameshowhide text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registrationsetup set statenameshowhide='" & "N" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Because this last block is caught like the others, the method returns normally even
            ' when every block has failed, and the caller cannot tell from the return whether any
            ' column was added.
            cmd = New OleDbCommand("alter table registrationsetup add column regformopentype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update registrationsetup set regformopentype='" & "Y" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
