' Brings two database tables up to the column layout the rest of the form expects, through OLE DB
' commands on the class-level connection cnt. Each setup routine first tries to create its table
' with a single column. It then tries to add every later column in its own Try block, and an empty
' Catch swallows the exception raised when the table or column already exists. Because a column's
' fill-in update sits after its alter in the same block, existing rows are filled only on the call
' that actually adds the column and are never overwritten on later calls. If cnt is not open,
' every command throws into an empty Catch and the schema is left as it was.
Imports System.Data.OleDb

Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    Dim mobno1 As String

#Region "Purchase Detail Order"
    ''' <summary>
    ''' Ensures purchaseentrydetailorder exists with every detail-line column, and can be run on
    ''' each start against new or older databases alike. Blocks do not depend on one another, so a
    ''' column that fails to be added never stops the later ones. The only ordering that matters is
    ''' that the create comes first, because every alter below needs the table to exist.
    ''' </summary>
    Sub purchasedetailordersetup()
        Try
            ' On a fresh database this creates the table with ascno as its only column. If the
            ' table already exists, the command throws and control jumps to the Catch, skipping
            ' the update on the following lines.
            cmd = New OleDbCommand("create table purchaseentrydetailorder (ascno number);", cnt)
            cmd.ExecuteNonQuery()

            ' Runs only directly after a successful create, when the table has no rows, so it
            ' changes no data.
            cmd = New OleDbCommand("update purchaseentrydetailorder set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' Covers a table that exists without ascno. On a table just built by the create above,
            ' ascno is already present, so this alter throws and the rest of the block is skipped.
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column ascno number", cnt)
            cmd.ExecuteNonQuery()
            ' This is the fill-in step every later block repeats. Rows that were already in the
            ' table get '0' in the new column instead of an empty value. Since this line follows
            ' the alter, it runs only on the call that adds the column, so values written
            ' afterwards are not reset.
            cmd = New OleDbCommand("update purchaseentrydetailorder set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            ' Reached only when both commands above succeed. reader is the class-level member and
            ' is not produced by either command.
            reader.Close()
        Catch es As Exception
        End Try

        Try
            ' productname is text(255), so '0' lands as a string here. The same quoted '0' is also
            ' written into the number columns that follow.
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column productname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set productname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch esd As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column batchno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set batchno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch essd As Exception
        End Try
        Try
            ' From here the blocks alternate between number and text columns, but each one follows
            ' the same try-alter, fill, close sequence.
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column mrprate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set mrprate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch esderf As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column purrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set purrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch esderdf As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column saleqty number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set saleqty='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch essfd As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column salefree number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set salefree='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch esf As Exception
        End Try


        Try
            ' Each block stands alone, so this column is still attempted when an earlier alter
            ' failed for a reason other than the column already existing.
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column disper1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set disper1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch eswd As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column disamt1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set disamt1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch eswdf As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column amount number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set amount='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch eswdfd As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column totaldis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch eswmd As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column onamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set onamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch eswmdf As Exception
        End Try
        Try
            ' gstper follows the same pattern. A failure here leaves the earlier columns in place,
            ' because each alter is committed by its own ExecuteNonQuery call.
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column gstper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set gstper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch eswmd As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch eswf12md As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column gstamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set gstamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch eswmd As Exception
        End Try

        Try
            ' expirydate has no fill-in update, so rows that predate the column are left empty in
            ' it rather than set to '0'.
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column expirydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch eswmd As Exception
        End Try

        Try
            ' netrate and netamt, like the other numeric columns, start at '0' on existing rows
            ' only when they are first added.
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column netrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set netrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch esw1md As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column netamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex12dd As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column cessper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set cessper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch essd As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column cessamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set cessamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch essd As Exception
        End Try
        Try
            ' procode and accountcode are plain number columns with no key or index declared here;
            ' nothing in these commands enforces uniqueness.
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column procode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set procode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex3rdf As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column accountcode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set accountcode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex3rdfd As Exception
        End Try

        Try
            ' entryno gets the same one-time '0' fill for existing rows.
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex3rdferts As Exception
        End Try

        Try
            ' Like expirydate, invdate is added without a fill-in step, so older rows have no date
            ' in it.
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column invdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex3rdf As Exception
        End Try
        Try
            ' accountname and seriesname are text(255) columns filled with the string '0' on
            ' existing rows.
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex3rydfdf As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column seriesname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set seriesname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex3rertdf As Exception
        End Try

        Try
            ' pack2 and totalloose are number columns, and the table does not link them in any
            ' way.
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column pack2 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set pack2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex3rthf As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column totalloose number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set totalloose='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex3rdf As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column netpurrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set netpurrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex3rdf As Exception
        End Try


        Try
            ' salerate is added and filled exactly like the rate columns above it. A later call
            ' finds it present and skips the block.
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column salerate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set salerate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex3rdf As Exception
        End Try

        Try
            ' itemscheme is text(255), so its '0' fill stays a literal string.
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column itemscheme text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set itemscheme='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex3r As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column actualrate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set actualrate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex3r As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column traderate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set traderate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex3r As Exception
        End Try

        Try
            ' entrytype is the only column filled with 'PUR' instead of '0', so every row that
            ' existed before the column was added is marked with that value. Rows inserted
            ' afterwards are not touched by this update.
            cmd = New OleDbCommand("alter table purchaseentrydetailorder add column entrytype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentrydetailorder set entrytype='PUR'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex3r As Exception
        End Try

    End Sub
#End Region

#Region "Account Work Print"
    ''' <summary>
    ''' Ensures accountworkprint exists with account and contact text columns, using the same
    ''' create-then-add pattern as purchasedetailordersetup. Every column here is text(255), and
    ''' each existing row gets the string '0' in each column on the call that adds it.
    ''' </summary>
    Sub accountworkprintsetup()
        Try
            ' Creates the table with accountname as its only column. If the table already exists,
            ' the command throws and the following update is skipped.
            cmd = New OleDbCommand("create table accountworkprint (accountname text(255));", cnt)
            cmd.ExecuteNonQuery()

            ' Runs only right after a successful create, when the table is empty, so no rows
            ' change.
            cmd = New OleDbCommand("update accountworkprint set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        Try
            ' The address columns are added one per block. A failure on add1 does not prevent add2
            ' from being attempted.
            cmd = New OleDbCommand("alter table accountworkprint add column add1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update accountworkprint set add1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex1 As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table accountworkprint add column add2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update accountworkprint set add2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex2 As Exception
        End Try

        Try
            ' emailid and website are plain text columns, and no format is checked by these
            ' commands.
            cmd = New OleDbCommand("alter table accountworkprint add column emailid text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update accountworkprint set emailid='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex1 As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table accountworkprint add column website text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update accountworkprint set website='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex1 As Exception
        End Try

        Try
            ' This mobno1 is a database column in accountworkprint, separate from the form's
            ' mobno1 String field.
            cmd = New OleDbCommand("alter table accountworkprint add column mobno1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update accountworkprint set mobno1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex2 As Exception
        End Try

        Try
            ' dlno, gstno and foodno are each added and filled independently. Whichever already
            ' exist are skipped through their own Catch.
            cmd = New OleDbCommand("alter table accountworkprint add column dlno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update accountworkprint set dlno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex3 As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table accountworkprint add column gstno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update accountworkprint set gstno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex4 As Exception
        End Try

        Try
            ' This is the last column the routine adds. Once it is present, later calls run every
            ' block into its Catch and change no data.
            cmd = New OleDbCommand("alter table accountworkprint add column foodno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update accountworkprint set foodno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex5 As Exception
        End Try
    End Sub
#End Region

End Class
