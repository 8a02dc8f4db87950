' Brings an existing OLE DB database up to the current schema by adding columns to the
' testnamedetail and testname tables and giving every existing row a default value. Both methods
' use the class-level command cmd on the connection cnt, and cnt must already be open before
' either is called. Each column gets its own Try block: an ALTER TABLE, then an UPDATE, with any
' failure swallowed so that the next column is still attempted. A failed ALTER skips its UPDATE,
' so on a repeat run, columns that are already present keep their stored data.
Imports System.Data.OleDb

Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

#Region "update function"
    ''' <summary>
    ''' Adds the testnamedetail columns one at a time. The blocks do not depend on each other, so
    ''' their order only decides the order in which the columns are created.
    ''' </summary>
    Public Sub testnamedetail()
        ' If the ALTER throws, for example because lowervalue already exists, control jumps
        ' straight to the empty Catch, and the UPDATE never overwrites values already held in that
        ' column.
        Try
            cmd = New OleDbCommand("alter table testnamedetail add column lowervalue text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' The UPDATE has no WHERE clause, so every row present at this moment gets '0'. Rows
            ' inserted later get no default from this code.
            cmd = New OleDbCommand("update testnamedetail set lowervalue='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' This block repeats the pattern above. A failure here does not stop unit, ascno and the
        ' later columns from being added.
        Try
            cmd = New OleDbCommand("alter table testnamedetail add column uppervalue text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamedetail set uppervalue='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table testnamedetail add column unit text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamedetail set unit='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' ascno is created as a number column, while every other column added in this method
            ' is text(255).
            cmd = New OleDbCommand("alter table testnamedetail add column ascno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamedetail set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table testnamedetail add column parameter2print text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamedetail set parameter2print='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table testnamedetail add column remarks text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamedetail set remarks='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table testnamedetail add column remarks2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamedetail set remarks2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table testnamedetail add column savepametertestname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamedetail set savepametertestname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' commant1 to commant11 are eleven separate blocks, so a failure while adding one leaves
        ' the rest unaffected. A new column of this kind needs its own whole block, with the ALTER
        ' and UPDATE together.
        Try
            cmd = New OleDbCommand("alter table testnamedetail add column commant1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamedetail set commant1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table testnamedetail add column commant2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamedetail set commant2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table testnamedetail add column commant3 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamedetail set commant3='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table testnamedetail add column commant4 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamedetail set commant4='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table testnamedetail add column commant5 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamedetail set commant5='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table testnamedetail add column commant6 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamedetail set commant6='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table testnamedetail add column commant7 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamedetail set commant7='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table testnamedetail add column commant8 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamedetail set commant8='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table testnamedetail add column commant9 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamedetail set commant9='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table testnamedetail add column commant10 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testnamedetail set commant10='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table testnamedetail add column commant11 text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' If this UPDATE fails after the ALTER succeeded, commant11 stays in the table with no
            ' default for the old rows. A later run will not fill it in either, because its ALTER
            ' will then fail and skip the UPDATE.
            cmd = New OleDbCommand("update testnamedetail set commant11='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "testnameentry"
    ''' <summary>
    ''' Applies the same add-then-default pattern to two columns of the testname table. As in
    ''' testnamedetail, it relies on cnt being open and overwrites whatever command cmd held before.
    ''' </summary>
    Public Sub testnameentry()
        Try
            cmd = New OleDbCommand("alter table testname add column hindiname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update testname set hindiname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table testname add column formatname text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' Unlike every other default in this file, formatname is filled with 'testreport'
            ' rather than '0', so existing rows start with that value.
            cmd = New OleDbCommand("update testname set formatname='testreport'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
#End Region

End Class
