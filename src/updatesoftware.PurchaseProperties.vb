' Brings the purchaseproperties table of an OleDb database up to the column layout this form
' expects: it creates the table, then adds each column in turn. Each step sits in its own Try with
' an empty Catch, so a step that fails (for example, because the table or column already exists)
' is skipped silently and the next step still runs. That lets the method run again on a database
' that is already current. Most blocks pair an ALTER with an UPDATE that fills the new column for
' rows already present. All commands go through the shared cmd variable on the connection cnt.
Imports tortanix.connection
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class updatesoftware
    Inherits Form

    ''' <summary>
    ''' Runs the schema steps in a fixed order, each independent of the others' success. Every
    ''' command needs cnt to be an open connection; if it is not, each ExecuteNonQuery throws, every
    ''' Catch absorbs it, and the method returns having changed nothing and reported nothing.
    ''' </summary>
    Sub propertiespursetup()
        Try
            ' The table starts with entryno alone; every other column is added by a later block,
            ' so this CREATE must come first on a new database.
            cmd = New OleDbCommand("create table purchaseproperties (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            ' Because this UPDATE shares the Try with the CREATE, it is skipped whenever the
            ' CREATE throws, such as when the table already exists.
            cmd = New OleDbCommand("update purchaseproperties set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' Unlike the other added columns, entrydate gets no follow-up UPDATE, so rows that
            ' predate it keep no value in that column.
            cmd = New OleDbCommand("alter table purchaseproperties add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
            ' reader is shared state opened elsewhere. Its Close runs only after the ALTER (and
            ' any UPDATE) has succeeded, so an exception from Close is swallowed without undoing
            ' the column change.
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Pattern used from here on: the ALTER adds the column, and the UPDATE sets it to '0'
            ' on every existing row. If the column is already there, the ALTER throws first and
            ' the UPDATE never runs, so data already stored in that column is not reset on a
            ' repeat call.
            cmd = New OleDbCommand("alter table purchaseproperties add column partyname text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' The UPDATE has no WHERE clause, so on the first run it writes '0' into every
            ' existing row of this new column.
            cmd = New OleDbCommand("update purchaseproperties set partyname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseproperties add column flotnoold text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set flotnoold='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseproperties add column flotnonew text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set flotnonew='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseproperties add column khatanoold text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set khatanoold='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseproperties add column khatanonew text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set khatanonew='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseproperties add column rakbano text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set rakbano='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseproperties add column kittano text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set kittano='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseproperties add column demandno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set demandno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' rateper is requested here as text(255). The later block asks for rateper again as
            ' number; that one only reaches its UPDATE if this ALTER did not create the column.
            cmd = New OleDbCommand("alter table purchaseproperties add column rateper text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set rateper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseproperties add column ratepertype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set ratepertype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Number columns are backfilled the same way as text ones, with the quoted literal '0'
            ' in the UPDATE.
            cmd = New OleDbCommand("alter table purchaseproperties add column qtyper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set qtyper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' If rateper already exists from the earlier block, this ALTER throws and its UPDATE
            ' is skipped, leaving whatever values that column holds.
            cmd = New OleDbCommand("alter table purchaseproperties add column rateper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set rateper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseproperties add column extraexp number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set extraexp='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseproperties add column totalamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set totalamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseproperties add column agentname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set agentname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseproperties add column sidename text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set sidename='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Each block is independent, so a failure here has no effect on whether paymenttype
            ' and the columns after it are added.
            cmd = New OleDbCommand("alter table purchaseproperties add column paymentamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set paymentamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseproperties add column paymenttype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set paymenttype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseproperties add column otherpaymenttype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set otherpaymenttype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseproperties add column chddserialno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set chddserialno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Blocks run strictly top to bottom, but no block reads a column added by another. The
            ' columns could be reordered or new ones appended at the end without affecting the
            ' rest, as long as each UPDATE stays after its own ALTER.
            cmd = New OleDbCommand("alter table purchaseproperties add column agentrateper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set agentrateper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseproperties add column mauzano text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set mauzano='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseproperties add column rakbaold text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set rakbaold='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseproperties add column ownerdetail text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set ownerdetail='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Last column in the layout. A new column follows the same shape: an ALTER, an UPDATE
            ' backfilling '0', and the reader Close, all inside a new Try with an empty Catch.
            cmd = New OleDbCommand("alter table purchaseproperties add column relationdetail text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseproperties set relationdetail='0'", cnt)
            cmd.ExecuteNonQuery()
            ' As in every block, any exception here ends the method quietly, since no step after
            ' this one remains.
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
