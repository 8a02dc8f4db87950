' Brings the purchaseentryorder table of the database behind the shared connection cnt up to a
' fixed column layout, using one method on the update form. The method first tries to create the
' table, then tries to add each column in turn with ALTER TABLE, and after each successful
' addition fills that column with '0' in every existing row. Each step sits in its own Try block
' with an empty Catch, so a step that throws, for example because the table or column already
' exists, is skipped and the following steps still run. Calling it again on a table that already
' has every column changes nothing.
Imports System.Data.OleDb
Imports System.IO.Ports

Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Requires cnt to be open when called. With a closed connection every ExecuteNonQuery throws,
    ''' each empty Catch swallows it, and the method returns having changed nothing and reported
    ''' nothing. No status is returned, so a caller cannot tell which columns were added.
    ''' </summary>
    Public Sub purchaseentryordersetup()
        Try
            ' On a database without the table this creates it with only entryno. If the table
            ' exists, the CREATE throws and control jumps to the Catch, skipping the update below.
            cmd = New OleDbCommand("create table purchaseentryorder (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            ' A table that was just created has no rows, so this update affects zero rows.
            cmd = New OleDbCommand("update purchaseentryorder set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception


        End Try
        Try
            ' Covers an existing table that lacks entryno. If the column exists, whether from the
            ' create above or from an earlier run, this ALTER throws and the update is skipped, so
            ' stored entry numbers are not reset to 0.
            cmd = New OleDbCommand("alter table purchaseentryorder add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            ' The update runs only when the ALTER just before it succeeded, because an exception
            ' there leaves the Try at once. So '0' is written to every existing row only for a
            ' column that was just added, and data already stored in older columns is left as it
            ' is.
            cmd = New OleDbCommand("update purchaseentryorder set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            ' reader is a form member shared with other code. It is closed here only after both
            ' statements in this block have succeeded.
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Each block from here on repeats the same add-then-fill pair for one column. The
            ' blocks are independent: a failure in one does not stop those after it. A new column
            ' can therefore be added by appending another block with its own name and type.
            cmd = New OleDbCommand("alter table purchaseentryorder add column invno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set invno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryorder add column invseries text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set invseries='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' invdate is the only datetime column. It gets the same '0' fill statement as the text
            ' and number columns.
            cmd = New OleDbCommand("alter table purchaseentryorder add column invdate datetime", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set invdate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The invoice time is kept separately as a text(255) column rather than as part of
            ' invdate.
            cmd = New OleDbCommand("alter table purchaseentryorder add column invtime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set invtime='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The party details that follow (name, two address lines, mobile number) are all
            ' text(255) columns, so a newly added one holds the string '0' in old rows.
            cmd = New OleDbCommand("alter table purchaseentryorder add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryorder add column address1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set address1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryorder add column address2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set address2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryorder add column mobileno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set mobileno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryorder add column drname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set drname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' invnotes is text(255), so notes longer than 255 characters cannot be stored in it.
            cmd = New OleDbCommand("alter table purchaseentryorder add column invnotes text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set invnotes='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' From here the amount columns are numeric. A newly added one is filled for all
            ' existing rows, so old rows hold a value instead of being left empty when totals are
            ' read back.
            cmd = New OleDbCommand("alter table purchaseentryorder add column totalamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set totalamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryorder add column totaldis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryorder add column totaltax number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set totaltax='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryorder add column adjamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set adjamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' frieghtamt is used here exactly as spelled, so any query that reads or writes the
            ' column must use the same spelling.
            cmd = New OleDbCommand("alter table purchaseentryorder add column frieghtamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set frieghtamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' cashdisper and cashdisamt are added by separate blocks, so an older table can gain
            ' one even if the other is already present.
            cmd = New OleDbCommand("alter table purchaseentryorder add column cashdisper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set cashdisper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryorder add column cashdisamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set cashdisamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryorder add column roundedamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set roundedamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' netamt is added, and for a new column zero-filled, on its own. Nothing here derives
            ' it from the other amount columns.
            cmd = New OleDbCommand("alter table purchaseentryorder add column netamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryorder add column receiveamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set receiveamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' invmode is text(255), so whatever mode values are written to it are stored as
            ' strings.
            cmd = New OleDbCommand("alter table purchaseentryorder add column invmode text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set invmode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryorder add column transportname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set transportname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryorder add column vehicalname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set vehicalname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryorder add column vehicalname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set vehicalname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The transport-related columns, ewaybillno among them, are text(255), which keeps
            ' values with leading zeros or letters intact.
            cmd = New OleDbCommand("alter table purchaseentryorder add column ewaybillno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set ewaybillno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryorder add column personname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set personname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' orderno is text(255) rather than a number, so old rows receive the string '0'.
            cmd = New OleDbCommand("alter table purchaseentryorder add column orderno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set orderno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryorder add column cnnoon text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set cnnoon='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' entrytype is text(255), and old rows start with the string '0' in it.
            cmd = New OleDbCommand("alter table purchaseentryorder add column entrytype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set entrytype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryorder add column challanno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set challanno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' previesnetamt is declared as text(255), unlike netamt and the other amount columns,
            ' so values stored in it come back as strings.
            cmd = New OleDbCommand("alter table purchaseentryorder add column previesnetamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryorder set previesnetamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
