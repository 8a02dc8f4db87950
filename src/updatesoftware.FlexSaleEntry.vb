' Brings the saleentryflex table in an OleDb database up to the column layout the sale entry code
' expects, and is built to be run again and again on both new and existing databases.
' saleentryflexwork sends one DDL command per column through the class-level cmd over the shared
' connection cnt. Each command sits in its own Try with an empty Catch. When an add succeeds, a
' follow-up update writes '0' into that column for every existing row. When the add fails, for
' example because the column already exists, the update is skipped, so columns that are already
' there keep their data and a failed step does not stop the steps after it.
Imports System.Data.OleDb
Imports System.IO.Ports
Imports System.Security.Cryptography


Partial Public Class updatesoftware
    Inherits Form

    ''' <summary>
    ''' Every step depends on cnt being open. ExecuteNonQuery on a closed connection throws, and the
    ''' empty catches absorb that, so the method would return normally without having changed the
    ''' table and without telling the caller.
    ''' </summary>
    Public Sub saleentryflexwork()
        Try
            ' On a database that already has the table, this create throws and control jumps to
            ' the catch, so the update below runs only when the table was just made.
            cmd = New OleDbCommand("create table saleentryflex (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            ' A freshly created table holds no rows, so this update changes nothing; it keeps the
            ' same add-then-fill shape as the steps below.
            cmd = New OleDbCommand("update saleentryflex set entryno='0'", cnt)
            cmd.ExecuteNonQuery()

        Catch ex As Exception

        End Try
        Try
            ' Handles a table that exists without entryno. When the create above has just
            ' succeeded the column is already present, so this add throws and its update is
            ' skipped.
            cmd = New OleDbCommand("alter table saleentryflex add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentryflex set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            ' Reached only when both commands above succeed; an exception in either skips straight
            ' to the catch, and the same holds for the matching line in every later block.
            reader.Close()

        Catch ex As Exception

        End Try

        Try

            ' Each later block follows this shape: add one column, then fill it with '0'. The fill
            ' only runs after a successful add, so running the method again does not reset values
            ' already stored in an existing column.
            cmd = New OleDbCommand("alter table saleentryflex add column invno number", cnt)

            cmd.ExecuteNonQuery()

            ' The text literal '0' is written into a number column and depends on the database
            ' converting it. If the conversion is refused, the catch swallows the error and the
            ' new column stays added but unfilled.
            cmd = New OleDbCommand("update saleentryflex set invno='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try


        Try

            ' text(255) gives a text column of up to 255 characters, so the '0' fill is a plain
            ' string here.
            cmd = New OleDbCommand("alter table saleentryflex add column invseries text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set invseries='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            ' invdate is a datetime column, and its '0' fill goes through the same conversion as
            ' the number columns. A refused fill leaves the new column without values, and the
            ' later steps still run.
            cmd = New OleDbCommand("alter table saleentryflex add column invdate datetime", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set invdate='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            ' invtime is kept as text, separate from the datetime invdate column added just before
            ' it.
            cmd = New OleDbCommand("alter table saleentryflex add column invtime text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set invtime='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            ' The customer detail columns from accountname through invnotes are all text(255), and
            ' each gets '0' only on its first add.
            cmd = New OleDbCommand("alter table saleentryflex add column accountname text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set accountname='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table saleentryflex add column address1 text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set address1='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table saleentryflex add column address2 text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set address2='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            ' Because mobileno is text, leading zeros and symbols are kept exactly as typed rather
            ' than being turned into a number.
            cmd = New OleDbCommand("alter table saleentryflex add column mobileno text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set mobileno='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table saleentryflex add column drname text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set drname='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            ' invnotes has the same 255-character limit as the other text columns, so longer notes
            ' cannot be stored in it.
            cmd = New OleDbCommand("alter table saleentryflex add column invnotes text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set invnotes='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try

        Try

            ' The amount columns from totalamt through roundedamt, together with netamt and
            ' receiveamt, are added as number columns. Each add appends a column, so on a fresh
            ' table the columns end up in the order of these blocks.
            cmd = New OleDbCommand("alter table saleentryflex add column totalamt number", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set totalamt='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table saleentryflex add column totaldis number", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set totaldis='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table saleentryflex add column totaltax number", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set totaltax='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table saleentryflex add column adjamt number", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set adjamt='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try

        Try

            ' The column is created under the exact name frieghtamt, and any query reading it must
            ' use that spelling.
            cmd = New OleDbCommand("alter table saleentryflex add column frieghtamt number", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set frieghtamt='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            ' cashdisper and cashdisamt are added as two separate columns, and nothing in this
            ' method ties one value to the other.
            cmd = New OleDbCommand("alter table saleentryflex add column cashdisper number", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set cashdisper='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table saleentryflex add column cashdisamt number", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set cashdisamt='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table saleentryflex add column roundedamt number", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set roundedamt='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table saleentryflex add column netamt number", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set netamt='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table saleentryflex add column receiveamt number", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set receiveamt='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            ' The text columns start again here with invmode and continue through the transport,
            ' dispatch and document-number fields.
            cmd = New OleDbCommand("alter table saleentryflex add column invmode text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set invmode='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table saleentryflex add column transportname text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set transportname='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            ' vehicalname is added here and again in the next block.
            cmd = New OleDbCommand("alter table saleentryflex add column vehicalname text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set vehicalname='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            ' On this second add the column normally exists already from the block above, so the
            ' add throws and the update is skipped. The '0' fill or existing data from the earlier
            ' block is left as it is.
            cmd = New OleDbCommand("alter table saleentryflex add column vehicalname text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set vehicalname='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table saleentryflex add column ewaybillno text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set ewaybillno='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table saleentryflex add column personname text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set personname='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            ' orderno is text rather than number, so order numbers keep any letters or leading
            ' zeros.
            cmd = New OleDbCommand("alter table saleentryflex add column orderno text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set orderno='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table saleentryflex add column cnnoon text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set cnnoon='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table saleentryflex add column entrytype text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set entrytype='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table saleentryflex add column challanno text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set challanno='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            ' previesnetamt is declared text(255), unlike the number-type amount columns, so its
            ' values come back as strings and need converting before any arithmetic.
            cmd = New OleDbCommand("alter table saleentryflex add column previesnetamt text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set previesnetamt='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table saleentryflex add column roadpermitno text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set roadpermitno='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table saleentryflex add column dispatchdocno text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set dispatchdocno='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            ' dispatchthrough, destination and termsofdelivery follow the same text(255) pattern,
            ' each filled with '0' only when the add succeeds.
            cmd = New OleDbCommand("alter table saleentryflex add column dispatchthrough text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set dispatchthrough='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table saleentryflex add column destination text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set destination='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table saleentryflex add column termsofdelivery text(255)", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set termsofdelivery='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            ' The remaining columns hold charges and GST percentages as number columns, and each
            ' one is added in its own step so a failure on one does not block the others.
            cmd = New OleDbCommand("alter table saleentryflex add column dtpcharge number", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set dtpcharge='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table saleentryflex add column fettingcharge number", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set fettingcharge='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            ' The fetting charge and its GST percentage are separate steps, so one can exist
            ' without the other if only one of the adds succeeds.
            cmd = New OleDbCommand("alter table saleentryflex add column fettinggstper number", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set fettinggstper='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table saleentryflex add column framingcharge number", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set framingcharge='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
        Try

            ' This is the last step. Since no exception leaves any block, the method returns
            ' normally to its caller whatever happened in the steps above.
            cmd = New OleDbCommand("alter table saleentryflex add column framinggstper number", cnt)

            cmd.ExecuteNonQuery()

            cmd = New OleDbCommand("update saleentryflex set framinggstper='0'", cnt)

            cmd.ExecuteNonQuery()
            reader.Close()


        Catch ex As Exception

        End Try
    End Sub
End Class
