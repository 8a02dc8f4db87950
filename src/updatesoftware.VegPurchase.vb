' Brings the purchasegreenveg table up to a fixed layout by creating it and then adding each
' column in turn, using the cmd and cnt fields shared across the partial class. Every schema step
' sits in its own Try with an empty Catch, so a step that throws is skipped and the next one still
' runs. An example is adding a column that already exists. The connection in cnt has to be open
' before purchasegreenveg is called. The create step comes first so that, on a new database, the
' later alters have a table to change.
Imports System.Data.OleDb

Imports System.Security.Cryptography
Partial Public Class updatesoftware

    ''' <summary>
    ''' Can be run again on a database that already has this table. Each alter on a column that is
    ''' already present throws, which also skips that block's update. Rows already stored therefore
    ''' keep their values, and only newly added columns get filled.
    ''' </summary>
    Sub purchasegreenveg()
        Try
            ' When the table already exists this throws and the catch moves on. entryno is the
            ' only column made here; every other column is added by the blocks below.
            cmd = New OleDbCommand("create table purchasegreenveg (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            ' This is reached only right after the table was created, when it holds no rows, so
            ' the update changes no data.
            cmd = New OleDbCommand("update purchasegreenveg set entryno='0'", cnt)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
        End Try
        Try
            ' Each block from here follows one pattern: add one column, then write a default into
            ' it on rows that existed before, so older records get a value. To add a further
            ' column, copy a block and change its name and type. Its place in the sequence decides
            ' where the column falls in the table.
            cmd = New OleDbCommand("alter table purchasegreenveg add column entrydate date", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set entrydate='0'", cnt)
            cmd.ExecuteNonQuery()
            ' reader is a class field that none of this block's commands use. Because it runs
            ' after the update, an exception from it is caught without undoing the added column or
            ' the fill.
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Text columns are declared as text(225) and take the string '0' as their default on
            ' existing rows.
            cmd = New OleDbCommand("alter table purchasegreenveg add column accountname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column mobileno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set mobileno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column address1 text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set address1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column invno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set invno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column vanno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set vanno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column transportname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set transportname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column mode text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set mode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column person text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set person='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column productname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set productname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column batchno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set batchno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            ' The numeric columns from here on get the same quoted '0' default as the text ones.
            ' If an update throws, the catch leaves that column added but not filled, and a later
            ' run will not retry the fill because the alter then fails first.
            cmd = New OleDbCommand("alter table purchasegreenveg add column purrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set purrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column qty number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set qty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column weight number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set weight='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column amount number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set amount='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column disper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set disper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column gstper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set gstper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column itemdisamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set itemdisamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column onamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set onamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column taxamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set taxamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column netrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set netrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column netamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        ' username is another text(225) column; it follows the same add-then-default pattern as
        ' the other text columns.
        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column username text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasegreenveg set username='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchasegreenveg add column entrytype text(225)", cnt)
            cmd.ExecuteNonQuery()
            ' entrytype is the only column whose default is not '0'. Every row stored before the
            ' column existed is tagged 'PUR-VEG', the same value for all old rows in this table.
            cmd = New OleDbCommand("update purchasegreenveg set entrytype='PUR-VEG'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub


End Class
