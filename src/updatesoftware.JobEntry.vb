' Brings the jobentrynew table of an OLE DB database up to the column set the job entry code uses.
' It creates the table with a single entryno column, then adds the other columns one at a time.
' newjobentrysetup sends every statement through the shared cnt connection and reuses the shared
' cmd field for each one, so cnt must be open before the call, and cmd is left holding the last
' command built. Each column step runs an ALTER, then an UPDATE that writes a starting value into
' rows already present, then Close on the shared reader. The steps depend on one another only in
' that the table must exist.
Partial Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each step sits in its own Try so that one failure, such as a column that already exists,
    ''' does not stop the later steps. Any exception is swallowed, so a call on a connection that is
    ''' not open changes nothing and reports nothing.
    ''' </summary>
    Public Sub newjobentrysetup()
        ' Worked case: on a database where jobentrynew already holds entryno, entrydate and
        ' accountname, the first three blocks throw at their first statement and change nothing,
        ' so the mobileno block is the first to alter the table. If the table is missing and the
        ' CREATE also fails, every ALTER below names a table that is not there, and each is
        ' swallowed in turn.
        Try
            ' When the table already exists, the CREATE throws and the UPDATE after it in this
            ' block is skipped.
            cmd = New OleDb.OleDbCommand("create table jobentrynew (entryno number);", cnt)
            ' Each statement runs on its own through cnt, and this method rolls nothing back, so a
            ' column that has been added stays added even when a later step fails.
            cmd.ExecuteNonQuery()
            ' On a table that was just created there are no rows, so this UPDATE affects none.
            cmd = New OleDb.OleDbCommand("update jobentrynew set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        ' entrydate is declared with the date type, while deliverydate further down uses datetime.
        Try
            ' ALTER must run before UPDATE in each block, because the UPDATE names the new column.
            ' If the ALTER throws because the column is already there, the UPDATE is skipped, so
            ' existing values are never overwritten with the default on a rerun.
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column entrydate date", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set entrydate='0'", cnt)
            cmd.ExecuteNonQuery()
            ' reader.Close() runs only after both commands succeed, and it acts on the shared
            ' reader field, not on cmd. An exception from it is therefore caught after the column
            ' and its starting values are already in place.
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Text columns are declared text(225), so their width limit is 225 characters.
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column accountname text(225)", cnt)
            cmd.ExecuteNonQuery()
            ' Defaults reach only rows that exist when the column is added. Rows inserted later
            ' get nothing from this method.
            cmd = New OleDb.OleDbCommand("update jobentrynew set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        ' From here each block repeats the same three steps for one column: ALTER adds it, UPDATE
        ' fills every existing row with a placeholder, and the shared reader is closed. When
        ' adding a column, keep that order inside its own Try, so that its failure cannot cut off
        ' the blocks after it.
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column mobileno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set mobileno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column address1 text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set address1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column cityname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set cityname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column statename text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set statename='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column problemremarks text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set problemremarks='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column modelname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set modelname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column brandname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set brandname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column colourname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set colourname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column colourname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set colourname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column serialnoimeino text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set serialnoimeino='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' modelyear is a text column like the other text(225) ones, so whatever is placed in
            ' it, including the '0' start value, is stored and read back as a string rather than a
            ' number.
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column modelyear text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set modelyear='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The warranty and accessory type columns (warranty, battery, charger, airphone) start
            ' existing rows at 'N', not '0' like the other text columns.
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column warrantytype text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set warrantytype='N'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column batterytype text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set batterytype='N'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column chargertype text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set chargertype='N'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column airphonetype text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set airphonetype='N'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' technicianname and the columns after it go back to '0' as their starting value,
            ' after the four type columns above that start at 'N'.
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column technicianname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set technicianname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column vendername text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set vendername='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column serviceprovider text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set serviceprovider='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Delivery date has no default step, so rows that exist when it is added keep it
            ' empty.
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column deliverydate datetime", cnt)
            ' Only the ALTER and the Close run in this block; if the Close throws, the column has
            ' still been added.
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' recamt and serviceamt are number columns, unlike the text(225) ones around them, yet
            ' their UPDATE passes the same quoted '0' literal that the text columns receive.
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column recamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set recamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column serviceamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set serviceamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column jobstatus text(225)", cnt)
            cmd.ExecuteNonQuery()
            ' Rows that exist when the status column is added start as 'NEW'.
            cmd = New OleDb.OleDbCommand("update jobentrynew set jobstatus='NEW'", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' batteryno, chargerno, ramno and hddssdno are text columns, so values read back from
            ' them arrive as strings even when they hold only digits.
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column batteryno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set batteryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column chargerno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set chargerno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column ramno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set ramno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column hddssdno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set hddssdno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column devicecondition text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set devicecondition='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column jobworkingremarks text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set jobworkingremarks='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' hddsddtype starts existing rows at '0', unlike warrantytype, batterytype,
            ' chargertype and airphonetype, which start at 'N'. Code that checks a type column for
            ' 'N' will not find it here on old rows. As the last step, its result affects nothing
            ' else in the method.
            cmd = New OleDb.OleDbCommand("alter table jobentrynew add column hddsddtype text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDb.OleDbCommand("update jobentrynew set hddsddtype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
