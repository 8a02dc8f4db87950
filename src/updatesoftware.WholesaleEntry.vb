' Brings the saleentrywho table up to the column layout used for wholesale sale entries, creating
' the table if it is missing and then adding each column that is absent. Every schema step sits in
' its own Try block whose error is swallowed, so the routine works on a fresh database or on one
' already upgraded. When a CREATE or ALTER fails, that block's UPDATE is skipped and control moves
' to the next block. A column that is newly added has its existing rows set to '0', while a column
' that already existed keeps its data because its UPDATE never runs. The method works through the
' form-level cmd, cnt and reader fields.
Imports System.Data.OleDb
Imports System.Math
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns nothing and reports nothing, so the caller cannot tell which steps succeeded; the
    ''' only way to check the outcome is to inspect the table afterwards. Running it again on an
    ''' upgraded table changes no data, since every ALTER then fails before its UPDATE.
    ''' </summary>
    Public Sub saleentrywhosalesetup()
        ' cnt must already be open; on a closed connection ExecuteNonQuery throws
        ' InvalidOperationException, which every Catch here swallows, so the method would return
        ' having changed nothing.
        Try
            ' Creates the table with only entryno; if the table already exists the CREATE throws
            ' and control jumps to the Catch, skipping the UPDATE below.
            cmd = New OleDbCommand("create table saleentrywho (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            ' Reached only when the CREATE succeeded, and a table just created has no rows, so
            ' this UPDATE changes nothing.
            cmd = New OleDbCommand("update saleentrywho set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        ' Adds entryno to a table that exists without it. When the table was just created by the
        ' block above, entryno is already present, so this ALTER throws and the block does
        ' nothing.
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            ' Runs only after a successful ALTER and back-fills every existing row, so old entries
            ' read 0 instead of Null in the new column; a table holding 5 rows gets all 5 updated.
            cmd = New OleDbCommand("update saleentrywho set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            ' reader is a form-level field set elsewhere; closing it comes after both commands, so
            ' the column is already added and filled even if this call throws into the Catch.
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Each block from here on is independent of the ones before it, so one failing ALTER
            ' never stops the columns that follow.
            cmd = New OleDbCommand("alter table saleentrywho add column invno number", cnt)
            cmd.ExecuteNonQuery()
            ' The fill value is always the quoted literal '0', even for numeric columns such as
            ' this one, leaving the provider to convert the string to the column's type.
            cmd = New OleDbCommand("update saleentrywho set invno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' invseries is a text column, so its '0' fill is stored as a one-character string; 255
            ' is the width used for every text column in this method.
            cmd = New OleDbCommand("alter table saleentrywho add column invseries text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set invseries='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column invdate datetime", cnt)
            cmd.ExecuteNonQuery()
            ' If the provider cannot convert '0' for a column's type, this UPDATE throws after the
            ' ALTER has already succeeded. The column then keeps Null values, and a later run will
            ' not retry the fill because its ALTER fails first.
            cmd = New OleDbCommand("update saleentrywho set invdate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column invtime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set invtime='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column address1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set address1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column address2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set address2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column mobileno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set mobileno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column drname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set drname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column invnotes text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set invnotes='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The amount columns from totalamt through receiveamt are numeric. Because each column
            ' has its own block, adding another column means copying a whole block rather than
            ' extending one statement.
            cmd = New OleDbCommand("alter table saleentrywho add column totalamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set totalamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column totaldis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column totaltax number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set totaltax='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column adjamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set adjamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The column name frieghtamt is used exactly as spelled here; any query that reads or
            ' writes this column must use the same spelling.
            cmd = New OleDbCommand("alter table saleentrywho add column frieghtamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set frieghtamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column cashdisper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set cashdisper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column cashdisamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set cashdisamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column roundedamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set roundedamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column netamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column receiveamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set receiveamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column invmode text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set invmode='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column transportname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set transportname='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' vehicalname is created here with this spelling, and later queries must match it.
            cmd = New OleDbCommand("alter table saleentrywho add column vehicalname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set vehicalname='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Repeats the previous block for vehicalname. Once that column exists this ALTER
            ' throws, so the block changes nothing and its UPDATE cannot overwrite values stored
            ' since the first block ran.
            cmd = New OleDbCommand("alter table saleentrywho add column vehicalname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set vehicalname='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column ewaybillno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set ewaybillno='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column personname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set personname='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column orderno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set orderno='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column cnnoon text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set cnnoon='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column entrytype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set entrytype='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column challanno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set challanno='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' previesnetamt is declared as text, unlike the numeric amount columns, so its values
            ' compare and sort as strings; a stored 100 sorts before 20, for example.
            cmd = New OleDbCommand("alter table saleentrywho add column previesnetamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set previesnetamt='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column roadpermitno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set roadpermitno='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column dispatchdocno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set dispatchdocno='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column dispatchthrough text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set dispatchthrough='0'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column destination text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set destination='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column termsofdelivery text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set termsofdelivery='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' otherreceiveamt is numeric while otherrectype in the next block is text; each is
            ' added and filled separately, so either can exist without the other if one block
            ' fails.
            cmd = New OleDbCommand("alter table saleentrywho add column otherreceiveamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set otherreceiveamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column otherrectype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set otherrectype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            ' New columns are appended as further blocks in this sequence; their position does not
            ' matter, since no block depends on the result of another.
            cmd = New OleDbCommand("alter table saleentrywho add column cashreceiveamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set cashreceiveamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywho add column shiptodetails text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set shiptodetails='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Last column in the sequence; a failure here is swallowed like every other, so the
            ' method always returns normally whatever the outcome of the steps.
            cmd = New OleDbCommand("alter table saleentrywho add column gstinself text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set gstinself='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

    End Sub

End Class
