' Brings two database tables up to a fixed layout by running DDL through the shared command field
' cmd over the shared connection cnt. saleposdetails gets a sale date plus invoice, party,
' payment, transport and charge columns, and agentnameentry gets an entry number plus contact,
' identity and commission columns. Each step sits in its own Try with an empty Catch, so a failing
' step, typically one whose table or column already exists, is skipped and the next still runs.
' Both methods can therefore be run repeatedly against an old or new database. cnt must be open
' before either method is called; otherwise every ExecuteNonQuery throws, the exception is
' swallowed, and nothing changes.
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates the table if it is missing, then adds the columns one at a time in this order.
    ''' Because each ALTER stands alone, a database left at any earlier layout picks up exactly the
    ''' columns it lacks.
    ''' </summary>
    Sub saleposdetails()
        Try
            ' On a fresh database this creates the table with saledate already in it. On an
            ' existing database the CREATE throws and the exception is ignored.
            cmd = New OleDb.OleDbCommand("create table saleposdetails (saledate datetime);", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' Succeeds only when the table already existed without saledate; right after the
            ' CREATE above it throws because the column is already there. No back-fill follows, so
            ' rows that existed before keep Null in saledate.
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column saledate datetime", cnt)
            cmd.ExecuteNonQuery()
            ' Closes the shared reader field. It is the last statement in the Try, so if it
            ' throws, the schema change above has already been applied.
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The UPDATE is in the same Try as the ALTER, so it runs only when the column was just
            ' added. Once invno exists the ALTER throws, and existing invoice numbers are not
            ' reset.
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column invno Number", cnt)
            cmd.ExecuteNonQuery()
            ' The concatenation "'" & 0 & "'" yields the literal '0', so the statement sent is
            ' update saleposdetails set invno='0'. It has no WHERE clause and touches every row
            ' present at that moment.
            cmd = New OleDb.OleDbCommand("update saleposdetails set invno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Text columns are declared text(255) and back-filled with the string '0', the same
            ' placeholder written into the numeric columns.
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column partyname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set partyname='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column partyid Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set partyid='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column salebillamt Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set salebillamt='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column mode text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set mode='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column paymentdetails text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set paymentdetails='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column recamt Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set recamt='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column person text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set person='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column transport text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set transport='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column lrno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set lrno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column remarks text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set remarks='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Lower-case number is the same type as Number above, because SQL keywords here are
            ' not case-sensitive.
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column onamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set onamt='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column per number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set per='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column cashdis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set cashdis='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column frieght number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set frieght='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column add1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set add1='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column mob1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set mob1='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column roundedoff number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set roundedoff='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column challanno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set challanno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column roadpermitno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set roadpermitno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' totalbillfrieght and adjno are declared decimal instead of number. Their back-fill
            ' follows the same rule: it runs only on the pass that adds the column.
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column totalbillfrieght decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set totalbillfrieght='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column adjno decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update saleposdetails set adjno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Like saledate, deliverydate has no back-fill, so rows that existed before this
            ' column was added hold Null in it.
            cmd = New OleDb.OleDbCommand("alter table saleposdetails add column deliverydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Applies the same create-then-add pattern to agentnameentry, starting from a single entryno
    ''' column.
    ''' </summary>
    Sub agentnamesetup()
        Try
            cmd = New OleDb.OleDbCommand("create table agentnameentry (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            ' Runs right after the CREATE, when the new table has no rows, so it changes nothing.
            ' If the table already existed, the CREATE throws and this line is skipped.
            cmd = New OleDb.OleDbCommand("update agentnameentry set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' Each later column is added and back-filled with '0' only on the run that first
            ' creates it, so agent details entered earlier are left as they are on later runs.
            cmd = New OleDb.OleDbCommand("alter table agentnameentry add column agentname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update agentnameentry set agentname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table agentnameentry add column address1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update agentnameentry set address1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try
            cmd = New OleDb.OleDbCommand("alter table agentnameentry add column panno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update agentnameentry set panno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table agentnameentry add column aadharno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update agentnameentry set aadharno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table agentnameentry add column emailid text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update agentnameentry set emailid='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table agentnameentry add column phoneno1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update agentnameentry set phoneno1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table agentnameentry add column phoneno2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update agentnameentry set phoneno2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table agentnameentry add column cityname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update agentnameentry set cityname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table agentnameentry add column pincode text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update agentnameentry set pincode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table agentnameentry add column statename text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update agentnameentry set statename='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table agentnameentry add column remarks text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update agentnameentry set remarks='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' commissionper is the only column this method adds as number instead of text. Agents
            ' already in the table get 0 from the back-fill on the run that adds it.
            cmd = New OleDb.OleDbCommand("alter table agentnameentry add column commissionper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update agentnameentry set commissionper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub

End Class
