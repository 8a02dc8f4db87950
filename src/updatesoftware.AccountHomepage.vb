Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Brings the accounthomepage table up to date, and can run again on each upgrade. Each step
    ''' sits in its own Try, so one failing step never stops the ones after it. The empty Catch
    ''' blocks also hide every other error. If cnt is not open, ExecuteNonQuery throws, and every
    ''' step is skipped without notice.
    ''' </summary>
    Sub accounthomepagesetup()
        ' If the table already exists, the create fails and the update below it is skipped.
        Try
            cmd = New OleDb.OleDbCommand("create table accounthomepage (salehide number);", cnt)
            cmd.ExecuteNonQuery()
            ' An update only changes rows that already exist. On a newly created, empty table it
            ' changes nothing.
            cmd = New OleDb.OleDbCommand("update accounthomepage set salehide='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try

            ' The add-column and its update share one Try on purpose. On a later run the add fails
            ' because the column exists, so the update is skipped and values already saved are not
            ' reset to 0. Add any new column as its own Try block in this same pattern.
            cmd = New OleDb.OleDbCommand("alter table accounthomepage add column purhide number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accounthomepage set purhide='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDb.OleDbCommand("alter table accounthomepage add column receipthide number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accounthomepage set receipthide='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDb.OleDbCommand("alter table accounthomepage add column voucherhide number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accounthomepage set voucherhide='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDb.OleDbCommand("alter table accounthomepage add column ledgerhide number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accounthomepage set ledgerhide='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDb.OleDbCommand("alter table accounthomepage add column stockwhohide number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accounthomepage set stockwhohide='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDb.OleDbCommand("alter table accounthomepage add column stockretailhide number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accounthomepage set stockretailhide='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDb.OleDbCommand("alter table accounthomepage add column producthistoryhide number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accounthomepage set producthistoryhide='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDb.OleDbCommand("alter table accounthomepage add column salereportwhohide number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accounthomepage set salereportwhohide='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDb.OleDbCommand("alter table accounthomepage add column salereportretailhide number", cnt)
            cmd.ExecuteNonQuery()
            ' Joining 0 into the string gives "... set salereportretailhide=0". That is an
            ' unquoted number, unlike the quoted '0' in the blocks above.
            cmd = New OleDb.OleDbCommand("update accounthomepage set salereportretailhide=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDb.OleDbCommand("alter table accounthomepage add column purreporthide number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accounthomepage set purreporthide=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDb.OleDbCommand("alter table accounthomepage add column dailyreporthide number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accounthomepage set dailyreporthide=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDb.OleDbCommand("alter table accounthomepage add column profitreporthide number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accounthomepage set profitreporthide=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDb.OleDbCommand("alter table accounthomepage add column refreshexpiryhide number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accounthomepage set refreshexpiryhide=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            ' The username column is text, not number. It is added after the number columns, so it
            ' comes after them in the table.
            cmd = New OleDb.OleDbCommand("alter table accounthomepage add column username text(225)", cnt)
            cmd.ExecuteNonQuery()
            ' Rows that existed before this column was added are given the user admin.
            cmd = New OleDb.OleDbCommand("update accounthomepage set username='admin'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            ' This and the following menu columns are text, so their default '0' is stored as
            ' text.
            cmd = New OleDb.OleDbCommand("alter table accounthomepage add column saleretailmenu text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accounthomepage set saleretailmenu='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDb.OleDbCommand("alter table accounthomepage add column salewholsalemenu text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accounthomepage set salewholsalemenu='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDb.OleDbCommand("alter table accounthomepage add column purchasemenu text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accounthomepage set purchasemenu='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDb.OleDbCommand("alter table accounthomepage add column stockoutretailmenu text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accounthomepage set stockoutretailmenu='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDb.OleDbCommand("alter table accounthomepage add column stockoutwholsalemenu text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update accounthomepage set stockoutwholsalemenu='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDb.OleDbCommand("alter table accounthomepage add column stockvaluebatchwise2023 text(225)", cnt)
            cmd.ExecuteNonQuery()
            ' This column alone defaults to '1' rather than '0'.
            cmd = New OleDb.OleDbCommand("update accounthomepage set stockvaluebatchwise2023='1'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
