' Brings three OleDb tables up to the column layout that other code on this form works with, by
' running DDL through the shared cmd field on the cnt connection. Each column gets its own Try
' block: an ALTER TABLE ... ADD COLUMN, then an UPDATE that writes 0 into that column on every
' existing row. When the ALTER throws, as it does once the column already exists, the UPDATE in
' that block is skipped and the empty Catch swallows the error, so running these routines again
' leaves earlier data in place. Blocks don't depend on each other, so a failing column never stops
' the ones after it.
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class updatesoftware
    Inherits Form


    ''' <summary>
    ''' Adds eleven columns to ipdservice, from roomname through taxamt. cnt has to be open before
    ''' this is called, since ExecuteNonQuery throws on a closed connection; here that throw would
    ''' be caught in every block, so nothing would change and no message would appear.
    ''' </summary>
    Sub ipdservicesetup()
        Try
            ' cmd is replaced with a new command for each statement, so the SQL in every block
            ' stands alone and the shared field is left holding whichever command ran last.
            cmd = New OleDbCommand("alter table ipdservice add column roomname text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' The integer 0 is concatenated between two quote marks, so the statement reads
            ' roomname='0', a text literal that fits the text(255) column.
            cmd = New OleDbCommand("update ipdservice set roomname='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            ' reader.Close only runs after both commands have succeeded, so anything it throws
            ' lands in the same empty Catch and cannot undo the new column or its fill.
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdservice add column dischargeyesno Number", cnt)
            cmd.ExecuteNonQuery()
            ' For Number columns the 0 goes in without quotes: "..." & 0 & "" evaluates to
            ' dischargeyesno=0.
            cmd = New OleDbCommand("update ipdservice set dischargeyesno=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' This block follows the same ADD-then-fill pattern. Moving a block earlier or later
            ' changes only the order the columns are added in, never whether they are added.
            cmd = New OleDbCommand("alter table ipdservice add column receiveamt Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdservice set receiveamt=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdservice add column username text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdservice set username=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdservice add column entrytime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdservice set entrytime=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdservice add column ayushmanopdno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdservice set ayushmanopdno=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdservice add column servicegroup text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdservice set servicegroup=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' regbillno, ascno, taxper and taxamt are all Number columns, so their fills use the
            ' unquoted form shown above.
            cmd = New OleDbCommand("alter table ipdservice add column regbillno Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdservice set regbillno=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdservice add column ascno Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdservice set ascno=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdservice add column taxper Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdservice set taxper=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdservice add column taxamt Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdservice set taxamt=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Creates ipdbillquatation with a single servicename column, then grows it column by column.
    ''' The CREATE has to come first, because every ALTER below targets this table and would fail on
    ''' a missing table. The columns from roomname onward repeat the additions made to ipdservice.
    ''' </summary>
    Sub ipdbillquatation()


        ' If the table already exists, the CREATE throws and its fill is skipped. Control still
        ' moves on to the ALTER blocks, which add whichever columns are absent.
        Try
            cmd = New OleDbCommand("create table ipdbillquatation (servicename text(255));", cnt)
            cmd.ExecuteNonQuery()
            ' On a table that was just created, this UPDATE has zero rows to touch, so it changes
            ' nothing.
            cmd = New OleDbCommand("update ipdbillquatation set servicename='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' Each column added to a table that already holds rows is immediately set to '0' on
            ' those rows. A table that was just created has no rows, so here the fill affects
            ' nothing.
            cmd = New OleDbCommand("alter table ipdbillquatation add column doctocrname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set doctocrname='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdbillquatation add column chargername Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set chargername='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Unlike the ipdservice blocks, these fills wrap 0 in quotes even for Number and
            ' datetime columns, producing for example qty='0'. The text is passed to the provider
            ' exactly as written.
            cmd = New OleDbCommand("alter table ipdbillquatation add column qty Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set qty='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdbillquatation add column amount Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set amount='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdbillquatation add column deleterow text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set deleterow='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdbillquatation add column ipdno Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set ipdno='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' servicedate and ipddate are the only datetime columns created in this routine.
            cmd = New OleDbCommand("alter table ipdbillquatation add column servicedate datetime", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set servicedate='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdbillquatation add column ipddate datetime", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set ipddate='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' patientname, regnoipd and roomname are text(255) columns, so the quoted '0' here
            ' matches their type.
            cmd = New OleDbCommand("alter table ipdbillquatation add column patientname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set patientname='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdbillquatation add column regnoipd text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set regnoipd='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdbillquatation add column roomname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set roomname='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' From here the fills return to the unquoted form, for example dischargeyesno=0, the
            ' same form ipdservice uses.
            cmd = New OleDbCommand("alter table ipdbillquatation add column dischargeyesno Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set dischargeyesno=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdbillquatation add column receiveamt Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set receiveamt=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdbillquatation add column username text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set username=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdbillquatation add column entrytime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set entrytime=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' As in ipdservice, ayushmanopdno and servicegroup are declared as text.
            cmd = New OleDbCommand("alter table ipdbillquatation add column ayushmanopdno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set ayushmanopdno=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdbillquatation add column servicegroup text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set servicegroup=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdbillquatation add column regbillno Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set regbillno=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdbillquatation add column ascno Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set ascno=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table ipdbillquatation add column taxper Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set taxper=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' This is the last block of the routine. If taxamt already exists, the routine ends
            ' without touching its values.
            cmd = New OleDbCommand("alter table ipdbillquatation add column taxamt Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update ipdbillquatation set taxamt=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try





    End Sub
    ''' <summary>
    ''' Adds nine text(255) columns to newtestdonedetail and fills each with '0' on existing rows.
    ''' Unlike ipdbillquatation, this table is not created here, so it must already exist; otherwise
    ''' every ALTER fails and is caught without a trace.
    ''' </summary>
    Sub Newtestdonedetail()


        Try
            ' Like every other block, this one adds nothing if regno is already present, so any
            ' existing regno values are kept.
            cmd = New OleDbCommand("alter table newtestdonedetail add column regno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonedetail set regno='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' uppervalue and lowervalue are stored as text, so any comparison against them works
            ' on strings unless the reading code converts them first.
            cmd = New OleDbCommand("alter table newtestdonedetail add column uppervalue text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonedetail set uppervalue='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table newtestdonedetail add column lowervalue text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonedetail set lowervalue='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table newtestdonedetail add column unitname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonedetail set unitname='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' ascno is text in this table, while ipdservice and ipdbillquatation declare it as
            ' Number. Values read from here therefore come back as strings.
            cmd = New OleDbCommand("alter table newtestdonedetail add column ascno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonedetail set ascno='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table newtestdonedetail add column parameter2print text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonedetail set parameter2print='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' remarks1 follows the same text(255) pattern, so remarks longer than 255 characters
            ' won't fit in this column.
            cmd = New OleDbCommand("alter table newtestdonedetail add column remarks1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonedetail set remarks1='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table newtestdonedetail add column patientname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonedetail set patientname='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' This is the final block. printformatname is added and filled only when it is not
            ' already present.
            cmd = New OleDbCommand("alter table newtestdonedetail add column printformatname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update newtestdonedetail set printformatname='" & "0" & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

    End Sub


End Class
