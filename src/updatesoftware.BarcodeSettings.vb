' Brings the database behind the shared connection cnt up to a set of tables used for barcode
' label layout and for last patient details, creating a table or column only when it is missing.
' Each step sits in its own Try block with an empty Catch, so a step that throws, typically
' because its table or column already exists, is skipped silently and the next step still runs. A
' default value is written only inside the same block as a successful ALTER, so values already
' stored in existing columns are kept. Every command reuses the cmd field against cnt, which must
' be open before either routine runs, or every block throws and nothing changes. On a repeat run
' each CREATE and ALTER throws because its object exists, so no UPDATE runs and stored values stay
' as they were.
Option Explicit On
Imports System.Data.OleDb
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds barcodesetting, holding left and right positions, header sizes and format name, and
    ''' barcodesettingupdown, holding vertical offsets, on/off flags, sizes and captions. Each
    ''' CREATE must come before the ALTERs on its table, because an ALTER on a missing table throws
    ''' and its block, default included, would be skipped.
    ''' </summary>
    Public Sub barcodesetting()
        'barcode
        Try
            ' Throws and is ignored when the table already exists; when it succeeds, the new table
            ' has companyleft as its only column and no rows.
            cmd = New OleDbCommand("create table barcodesetting (companyleft decimal);", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            ' The CREATE above already defines companyleft, so this ALTER throws whenever the
            ' table was just created and the 50 below is not written in that case; it succeeds
            ' only on a table that lacks the column.
            cmd = New OleDbCommand("alter table barcodesetting add column companyleft decimal", cnt)
            cmd.ExecuteNonQuery()
            ' An UPDATE with no WHERE sets the column in every existing row. On a table with no
            ' rows it changes nothing, so these defaults reach only rows that were already present
            ' when the column was added.
            cmd = New OleDbCommand("update barcodesetting set companyleft='" & 50 & "'", cnt)
            cmd.ExecuteNonQuery()
            ' Runs after both commands, so an exception here falls into the same empty Catch and
            ' cannot undo the column or value just written.
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table barcodesetting add column productleft decimal", cnt)
            cmd.ExecuteNonQuery()
            ' Concatenation yields the SQL text update barcodesetting set productleft=40, a bare
            ' numeric literal, while the companyleft and barcodeleft updates wrap their value in
            ' quotes.
            cmd = New OleDbCommand("update barcodesetting set productleft=" & 40 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table barcodesetting add column mrpleft decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesetting set mrpleft=" & 40 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table barcodesetting add column sizeleft decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesetting set sizeleft=" & 40 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table barcodesetting add column barcodeleft decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesetting set barcodeleft='" & 40 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        'right side
        Try
            ' Right-side positions follow the same add-then-default pattern: companyrig defaults
            ' to 250, while productrig, mrprig, sizerig and barcoderig each default to 240.
            cmd = New OleDbCommand("alter table barcodesetting add column companyrig decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesetting set companyrig='" & 250 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table barcodesetting add column productrig decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesetting set productrig=" & 240 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table barcodesetting add column mrprig decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesetting set mrprig=" & 240 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table barcodesetting add column sizerig decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesetting set sizerig=" & 240 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table barcodesetting add column barcoderig decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesetting set barcoderig=" & 240 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' Header sizes default to 25 for the company line and 18 for the product line.
        Try
            cmd = New OleDbCommand("alter table barcodesetting add column companyheadsize decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesetting set companyheadsize=" & 25 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table barcodesetting add column productheadsize decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesetting set productheadsize=" & 18 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' The barcode number defaults to 50 on the first side and 280 on the second, the same 230
        ' gap as companyleft 50 to companyrig 250.
        Try
            cmd = New OleDbCommand("alter table barcodesetting add column barcodeno1stside decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesetting set barcodeno1stside=" & 50 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table barcodesetting add column barcodeno2ndside decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesetting set barcodeno2ndside=" & 280 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' Sale rate positions default to 8 on the first side and 158 on the second.
        Try
            cmd = New OleDbCommand("alter table barcodesetting add column salerate1st decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesetting set salerate1st=" & 8 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table barcodesetting add column salerate2nd decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesetting set salerate2nd=" & 158 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table barcodesetting add column formatname text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' The only text column in this table receives an unquoted literal, giving the SQL
            ' update barcodesetting set formatname=0.
            cmd = New OleDbCommand("update barcodesetting set formatname=" & 0 & "", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            ' The second table is created the same way. As with companyleft, the companyupdn ALTER
            ' that follows throws when this CREATE succeeds, so the 20 is written only when the
            ' column had to be added to an existing table.
            cmd = New OleDbCommand("create table barcodesettingupdown (companyupdn decimal);", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table barcodesettingupdown add column companyupdn decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set companyupdn='" & 20 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        'updown setting
        Try
            ' Vertical offsets default in increasing order: product 34, mrp 46, size 59, barcode
            ' 75, barcode number 116 and sale rate 125. All of them are sent as quoted literals.
            cmd = New OleDbCommand("alter table barcodesettingupdown add column productupdn decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set productupdn='" & 34 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table barcodesettingupdown add column mrpupdn decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set mrpupdn='" & 46 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table barcodesettingupdown add column sizeupdn decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set sizeupdn='" & 59 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table barcodesettingupdown add column barcodeupdn decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set barcodeupdn='" & 75 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table barcodesettingupdown add column barcodenoupdn decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set barcodenoupdn='" & 116 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table barcodesettingupdown add column salerateupdn decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set salerateupdn='" & 125 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        'on off setting
        Try
            ' Seven on/off columns follow, company through sale rate, each set to 1 in every row
            ' that already exists when the column is added.
            cmd = New OleDbCommand("alter table barcodesettingupdown add column companyonoff decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set companyonoff='" & 1 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table barcodesettingupdown add column productonoff decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set productonoff='" & 1 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table barcodesettingupdown add column mrponoff decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set mrponoff='" & 1 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table barcodesettingupdown add column sizeonoff decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set sizeonoff='" & 1 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table barcodesettingupdown add column barcodeonoff decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set barcodeonoff='" & 1 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table barcodesettingupdown add column barcodenoonoff decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set barcodenoonoff='" & 1 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table barcodesettingupdown add column salerateonoff decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set salerateonoff='" & 1 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Same column name as in barcodesetting, but here the 0 is quoted, giving
            ' formatname='0'.
            cmd = New OleDbCommand("alter table barcodesettingupdown add column formatname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set formatname='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        'size company
        Try
            ' companysize, productsize, mrpsize and saleratesize each default to 10.
            cmd = New OleDbCommand("alter table barcodesettingupdown add column companysize decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set companysize='" & 10 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table barcodesettingupdown add column productsize decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set productsize='" & 10 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table barcodesettingupdown add column mrpsize decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set mrpsize='" & 10 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table barcodesettingupdown add column saleratesize decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set saleratesize='" & 10 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' mrpname and saleratename are text columns, and their default comes from '" & 10 &
            ' "', so each row receives the text 10.
            cmd = New OleDbCommand("alter table barcodesettingupdown add column mrpname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set mrpname='" & 10 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table barcodesettingupdown add column saleratename text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update barcodesettingupdown set saleratename='" & 10 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table barcodesettingupdown add column companynameprint text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' This is the only default taken from the form rather than a literal. Whatever
            ' TextBox2 holds when the routine runs is written into every existing row, and only
            ' when companynameprint was just added.
            cmd = New OleDbCommand("update barcodesettingupdown set companynameprint=?", cnt)
            ' OleDb binds ? placeholders by position, so the name passed here plays no part in
            ' matching; this single value fills the single placeholder.
            cmd.Parameters.AddWithValue("?", TextBox2.Text)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Creates lastpateintinfobydr with the text columns regno, patientno and patientname, each
    ''' declared text(225). Each follows the same pattern of creating a missing object and then
    ''' writing '0' into rows that already exist.
    ''' </summary>
    Public Sub lastpateintinfobydr()
        Try
            ' Unlike the barcode tables, the UPDATE shares this Try with the CREATE. If the table
            ' exists, the CREATE throws and the update is skipped. If the table was just created,
            ' it has no rows, so the update sets nothing.
            cmd = New OleDbCommand("create table lastpateintinfobydr (regno text(225));", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update lastpateintinfobydr set regno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        'patientno
        Try
            ' Adds patientno when it is missing and sets it to the text 0 in rows already present;
            ' if the column exists, the ALTER throws and existing numbers are kept.
            cmd = New OleDbCommand("alter table lastpateintinfobydr add column patientno text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update lastpateintinfobydr set patientno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        'patientname
        Try
            ' patientname is handled exactly like patientno, with the text 0 as its default.
            cmd = New OleDbCommand("alter table lastpateintinfobydr add column patientname text(225)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update lastpateintinfobydr set patientname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub


End Class
