' Brings the saleentrywhoest table in the OleDb database on cnt up to a fixed set of columns,
' creating the table if it is absent and then adding each column one at a time. Each step pairs a
' DDL statement with an UPDATE that puts '0' into the new column for every existing row, and each
' pair sits in its own Try whose empty Catch discards any error. A failed step never stops the
' later ones. An ALTER on a column that already exists throws, so running the method again on an
' upgraded table changes nothing. It uses the form-level cmd, cnt and reader members; if cnt is
' not open, every ExecuteNonQuery throws, the error is swallowed and nothing changes.
Imports System.Data.OleDb

Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing, and all errors are swallowed, so a caller cannot
    ''' tell from the call alone which columns were added. Rerunning it is harmless, since every
    ''' step that already took effect fails quietly.
    ''' </summary>
    Sub salewhosaleestmatesetup()
        Try
            ' If the table already exists this CREATE throws and control jumps to the next Try, so
            ' existing rows and columns are never dropped or rebuilt.
            cmd = New OleDbCommand("create table saleentrywhoest (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            ' A table created a moment ago has no rows, so this UPDATE changes nothing. It is
            ' reached only when the CREATE above succeeded.
            cmd = New OleDbCommand("update saleentrywhoest set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' Covers a saleentrywhoest table that exists without entryno. When the first block has
            ' just created the table, or the column is already there, this ALTER throws and its
            ' UPDATE is skipped.
            cmd = New OleDbCommand("alter table saleentrywhoest add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            ' The UPDATE has no WHERE clause, so it touches every row. It runs only directly after
            ' a successful ALTER, so a rerun never overwrites data in a column that was already
            ' present.
            cmd = New OleDbCommand("update saleentrywhoest set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            ' Reached only when both statements succeeded. If closing the form-level reader throws
            ' here, the new column and its fill stay in place and the Catch hides the error.
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column invno number", cnt)
            cmd.ExecuteNonQuery()
            ' invno is a number column but is filled with the string '0'. If the engine refuses
            ' that conversion, only this UPDATE fails. The column added above remains, and
            ' existing rows keep Null in it.
            cmd = New OleDbCommand("update saleentrywhoest set invno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' text(255) columns hold at most 255 characters, so any longer value written into this
            ' or the other text(255) columns later will be refused by the database.
            cmd = New OleDbCommand("alter table saleentrywhoest add column invseries text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set invseries='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' invdate is the only datetime column in the layout. Its type decides what later code
            ' must write into it.
            cmd = New OleDbCommand("alter table saleentrywhoest add column invdate datetime", cnt)
            cmd.ExecuteNonQuery()
            ' If the engine cannot store '0' as a date, this UPDATE throws. The Catch leaves the
            ' column added, with Null in every existing row.
            cmd = New OleDbCommand("update saleentrywhoest set invdate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column invtime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set invtime='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' From here on each block repeats the same ALTER-then-UPDATE pair with a different
            ' column name and type. No block reads what another wrote, so their order only decides
            ' the order in which columns are appended.
            cmd = New OleDbCommand("alter table saleentrywhoest add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column address1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set address1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column address2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set address2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column mobileno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set mobileno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column drname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set drname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column invnotes text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set invnotes='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' The amount columns from totalamt to receiveamt are number type. When the '0' fill
            ' succeeds, existing rows hold zero in them instead of Null.
            cmd = New OleDbCommand("alter table saleentrywhoest add column totalamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set totalamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column totaldis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column totaltax number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set totaltax='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column adjamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set adjamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' The column is created under exactly this spelling. Any query that reads or writes it
            ' must use the same name, or the database will report an unknown field.
            cmd = New OleDbCommand("alter table saleentrywhoest add column frieghtamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set frieghtamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column cashdisper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set cashdisper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column cashdisamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set cashdisamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column roundedamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set roundedamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column netamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column receiveamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set receiveamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' invmode is text, so its '0' fill is stored as the one-character string rather than a
            ' number.
            cmd = New OleDbCommand("alter table saleentrywhoest add column invmode text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set invmode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column transportname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set transportname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Adds vehicalname as text(255). On success, every existing row gets '0' in it.
            cmd = New OleDbCommand("alter table saleentrywhoest add column vehicalname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set vehicalname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' The same column was already attempted in the block above. This ALTER therefore
            ' throws whenever that one succeeded or found the column present, and its UPDATE does
            ' not run in those cases.
            cmd = New OleDbCommand("alter table saleentrywhoest add column vehicalname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set vehicalname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column ewaybillno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set ewaybillno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column personname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set personname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column orderno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set orderno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column cnnoon text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set cnnoon='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' entrytype, like the other text columns, starts as '0' in existing rows. Later code
            ' comparing it against other values sees that string, not Null, for rows written
            ' before this column existed.
            cmd = New OleDbCommand("alter table saleentrywhoest add column entrytype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set entrytype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column challanno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set challanno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' previesnetamt is created as text(255), unlike the number columns used for the other
            ' amounts. Its '0' fill is stored as a string, and numeric use of it needs a
            ' conversion.
            cmd = New OleDbCommand("alter table saleentrywhoest add column previesnetamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set previesnetamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column roadpermitno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set roadpermitno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column dispatchdocno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set dispatchdocno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column dispatchthrough text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set dispatchthrough='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column destination text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set destination='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column termsofdelivery text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set termsofdelivery='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' otherreceiveamt is a number column, and otherrectype just below is its text
            ' companion. Each is added and filled independently, so one can exist without the
            ' other if only one ALTER succeeds.
            cmd = New OleDbCommand("alter table saleentrywhoest add column otherreceiveamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set otherreceiveamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table saleentrywhoest add column otherrectype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set otherrectype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' cashreceiveamt is number type. As with the other amounts, a failed fill leaves the
            ' column present with Null in rows that existed before it.
            cmd = New OleDbCommand("alter table saleentrywhoest add column cashreceiveamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set cashreceiveamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' shiptodetails is the last column appended. Once this block finishes, successfully or
            ' not, the method returns with whatever subset of columns the database accepted.
            cmd = New OleDbCommand("alter table saleentrywhoest add column shiptodetails text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywhoest set shiptodetails='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

    End Sub

End Class
