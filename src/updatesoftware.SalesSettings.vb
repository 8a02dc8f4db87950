' Brings the salessetup settings table of the OleDb database behind the shared connection cnt up
' to its full set of columns, with a starting value for each column it adds. The one method runs a
' fixed sequence of independent steps. The first step creates the table, and each later step adds
' one column and then writes that column's default into the rows already present. The shared
' fields cnt, cmd and reader carry the connection, the current command and a reader that each
' later step closes, and cnt must be open before the call. Every step swallows its own exception,
' so a table or column that already exists makes that step do nothing. The method can therefore
' run repeatedly without overwriting settings that are already saved.
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.Data.Sql
Imports Microsoft.Office.Interop
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports KeepAutomation.Barcode
Imports KeepAutomation.Barcode.Crystal

Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each step tries to add one object and seeds it only if the add succeeded. A step whose
    ''' object already exists throws, skips its UPDATE through the empty Catch, and keeps the stored
    ''' values. Worked case: a row holds negativeon = '1' and the method runs again. The ALTER for
    ''' negativeon fails with a duplicate-field error, the UPDATE to '0' never runs, and the row
    ''' still reads '1'.
    ''' </summary>
    Public Sub salessetup()
        ' Every step has its own Try, so a failure here, such as the table already existing, does
        ' not stop the column additions that follow.
        Try
            ' CREATE TABLE defines only the first column, and all the others arrive through the
            ' ALTER steps below. A brand-new table and an upgraded older one therefore end up with
            ' the same set of columns.
            cmd = New OleDbCommand("create table salessetup (salefastbill text(255));", cnt)
            cmd.ExecuteNonQuery()
            ' An UPDATE without a WHERE clause changes every row, but right after a CREATE the
            ' table is empty, so this affects zero rows. Traced on a fresh database: the CREATE
            ' and every ALTER succeed, every UPDATE touches nothing, and salessetup ends with all
            ' its columns but no row.
            cmd = New OleDbCommand("update salessetup set salefastbill='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        ' On a table that already has purfastbill, this ALTER raises an error that jumps straight
        ' to the Catch. The '0' below is therefore written only on the run that actually created
        ' the column.
        Try
            cmd = New OleDbCommand("alter table salessetup add column purfastbill text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' The default reaches only the rows present at this moment. The column is declared
            ' with no DEFAULT clause, so a row inserted later gets Null here unless the inserting
            ' statement supplies a value.
            cmd = New OleDbCommand("update salessetup set purfastbill='0'", cnt)
            cmd.ExecuteNonQuery()
            ' reader.Close runs only after both statements have completed. If it throws, for
            ' example when reader holds no object, control reaches the Catch with the column and
            ' its default already in place.
            reader.Close()
        Catch ex As Exception
        End Try
        ' negativeon is one of the text(255) flag columns seeded with the string '0', so reading
        ' it back yields a string rather than a number.
        Try
            cmd = New OleDbCommand("alter table salessetup add column negativeon text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' The ALTER and the UPDATE are not one transaction. If the ALTER succeeds and the
            ' UPDATE then fails, the column stays Null in existing rows, and later runs never
            ' reapply the default because their ALTER throws first.
            cmd = New OleDbCommand("update salessetup set negativeon='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' decimalvalue is text seeded with '2', while roundoffvalue further down is a number
            ' column seeded with 2. The two are read back with different types even though both
            ' start at 2.
            cmd = New OleDbCommand("alter table salessetup add column decimalvalue text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set decimalvalue='2'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column barcodework text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' barcodework starts at '2' rather than the '0' most flag-like text columns here
            ' receive.
            cmd = New OleDbCommand("update salessetup set barcodework='2'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' This step and the next two seed display words ('Qty-Loose', 'Qty', 'Loose') instead
            ' of flags. Being text(255), each can later hold at most 255 characters.
            cmd = New OleDbCommand("alter table salessetup add column qtyloosename text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set qtyloosename='Qty-Loose'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column qtyname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set qtyname='Qty'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column loosename text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set loosename='Loose'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' onpurandexpsale follows the same text-flag pattern: it is added as text(255) and
            ' seeded with '0' only when the ALTER succeeds.
            cmd = New OleDbCommand("alter table salessetup add column onpurandexpsale text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set onpurandexpsale='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' batchname stores a label seeded with 'Batch No', and the text(255) type leaves room
            ' for longer wording later.
            cmd = New OleDbCommand("alter table salessetup add column batchname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set batchname='Batch No'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' hidemrprate and the three hide… columns after it each start at '0'. An upgraded row
            ' that gains all four therefore has every one of them at '0' together.
            cmd = New OleDbCommand("alter table salessetup add column hidemrprate text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set hidemrprate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column hideloosefree text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set hideloosefree='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column hidedisamtsale text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set hidedisamtsale='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column hidetaxpersale text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set hidetaxpersale='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' saleratename and traderatename are label columns seeded with 'Rate Rt' and 'Trade
            ' Rt'.
            cmd = New OleDbCommand("alter table salessetup add column saleratename text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set saleratename='Rate Rt'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column traderatename text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set traderatename='Trade Rt'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' saleautoopen, autoincreaserow and showinviceinfo are text columns that each begin at
            ' '0' on the run that adds them.
            cmd = New OleDbCommand("alter table salessetup add column saleautoopen text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set saleautoopen='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column autoincreaserow text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set autoincreaserow='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column showinviceinfo text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set showinviceinfo='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' showsaletype is seeded with the letter 'R' rather than a digit, so any comparison
            ' against it works on that letter.
            cmd = New OleDbCommand("alter table salessetup add column showsaletype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set showsaletype='R'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' showbreakageexp starts with the word 'SHOW', one of several columns here whose
            ' default is a word instead of '0' or '1'.
            cmd = New OleDbCommand("alter table salessetup add column showbreakageexp text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set showbreakageexp='SHOW'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' expiryname holds a label seeded with 'Expiry Dt'.
            cmd = New OleDbCommand("alter table salessetup add column expiryname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set expiryname='Expiry Dt'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column salerateinclusive text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' salerateinclusive is one of the few text flags that start at '1' instead of '0'.
            cmd = New OleDbCommand("update salessetup set salerateinclusive='1'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' showstocktype, posstockmaintain and posdisandtaxon are the last run of text flags
            ' before the numeric columns begin, and each starts at '0'.
            cmd = New OleDbCommand("alter table salessetup add column showstocktype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set showstocktype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column posstockmaintain text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set posstockmaintain='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column posdisandtaxon text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set posdisandtaxon='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' From barcodebatchwise onward, many columns are declared as number. The UPDATE still
            ' passes a quoted value such as '0', which the database has to convert for the
            ' assignment to succeed. If that conversion failed, the column would stay Null, and no
            ' later run would retry it.
            cmd = New OleDbCommand("alter table salessetup add column barcodebatchwise number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set barcodebatchwise='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column barcodebatchmaxno number", cnt)
            cmd.ExecuteNonQuery()
            ' barcodebatchmaxno is numeric and seeded with 1, so an upgraded row starts with a
            ' value of 1 rather than 0.
            cmd = New OleDbCommand("update salessetup set barcodebatchmaxno='1'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column roundoffvalue number", cnt)
            cmd.ExecuteNonQuery()
            ' roundoffvalue is numeric with a starting value of 2, unlike the text decimalvalue
            ' added earlier.
            cmd = New OleDbCommand("update salessetup set roundoffvalue='2'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' showregpatientsale and erpbillupdate are numeric columns whose default is 1, while
            ' most numeric columns around them start at 0.
            cmd = New OleDbCommand("alter table salessetup add column showregpatientsale number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set showregpatientsale='1'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column erpbillupdate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set erpbillupdate='1'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' scrollexpiry and scrollexpirydays are added in this order and both seeded with 0.
            ' Each has its own Try, so one can exist without the other if a step fails.
            cmd = New OleDbCommand("alter table salessetup add column scrollexpiry number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set scrollexpiry='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column scrollexpirydays number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set scrollexpirydays='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' retailstopadd1 and the numeric columns through passwordenebal share one pattern: a
            ' number column with default 0, written to existing rows only when the column is new.
            cmd = New OleDbCommand("alter table salessetup add column retailstopadd1 number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set retailstopadd1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column salewithest number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set salewithest='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' wholentryandwhocnon is numeric and starts at 0. Its name is used exactly as spelled,
            ' because column names in SQL must match character for character apart from case.
            cmd = New OleDbCommand("alter table salessetup add column wholentryandwhocnon number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set wholentryandwhocnon='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column itemnotessale number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set itemnotessale='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column fifobatchsale number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set fifobatchsale='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column boxshow number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set boxshow='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column realtimestock number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set realtimestock='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column greenvegwork number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set greenvegwork='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column boxentrypur number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set boxentrypur='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column flexwork number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set flexwork='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column realtimebalance number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set realtimebalance='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column passwordenebal number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set passwordenebal='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' This step and the five after it add text labels, seeded from 'Sale Who' through
            ' 'Ledger'.
            cmd = New OleDbCommand("alter table salessetup add column salewhosaletxt text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set salewhosaletxt='Sale Who'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column saleretailtxt text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set saleretailtxt='Sale Retail'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column purchasetxt text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set purchasetxt='Purchase Entry'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column receipttxt text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set receipttxt='New Receipt'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column vouchertxt text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set vouchertxt='New Voucher'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column ledgertxt text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set ledgertxt='Ledger'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' showpurscheme and opticalwork return to the numeric pattern with a default of 0.
            cmd = New OleDbCommand("alter table salessetup add column showpurscheme number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set showpurscheme='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column opticalwork number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set opticalwork='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column makemargin text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' makemargin is a text column whose default is the word 'NO', not a digit.
            cmd = New OleDbCommand("update salessetup set makemargin='NO'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' purextracalc and Othertrade are numeric columns seeded with 0.
            cmd = New OleDbCommand("alter table salessetup add column purextracalc number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set purextracalc='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column Othertrade number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set Othertrade='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column stockclourshow text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' stockclourshow starts at the single letter 'N'.
            cmd = New OleDbCommand("update salessetup set stockclourshow='N'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' autobatchcreated is text seeded with '0', although the neighbouring numeric columns
            ' store their 0 as a number.
            cmd = New OleDbCommand("alter table salessetup add column autobatchcreated text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set autobatchcreated='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column salemidschcode text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' salemidschcode holds a one-letter code that starts as 'S'.
            cmd = New OleDbCommand("update salessetup set salemidschcode='S'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' pointofsalehome and the pointofsale… columns that follow it through pointofsalebatch
            ' are all numeric with a default of 0. Each is added and seeded independently.
            cmd = New OleDbCommand("alter table salessetup add column pointofsalehome number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set pointofsalehome='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column pointofsaleserialno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set pointofsaleserialno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column pointofsalemode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set pointofsalemode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column pointofsalestock number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set pointofsalestock='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column pointofsalefree number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set pointofsalefree='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column pointofsalecase number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set pointofsalecase='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column pointofsalebatch number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set pointofsalebatch='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' negativeqtysale is numeric and seeded with 1, while the earlier negativeon is text
            ' seeded with '0'. The two columns differ in both type and starting value.
            cmd = New OleDbCommand("alter table salessetup add column negativeqtysale number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set negativeqtysale='1'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' pointofsaleautobarcode and pointofsaleinclusiverate continue the numeric pattern
            ' with a default of 0.
            cmd = New OleDbCommand("alter table salessetup add column pointofsaleautobarcode number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set pointofsaleautobarcode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column pointofsaleinclusiverate number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set pointofsaleinclusiverate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' This step and the next two add the qrcodebill… columns, all numeric and each
            ' starting at 0.
            cmd = New OleDbCommand("alter table salessetup add column qrcodebillpayment number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set qrcodebillpayment='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column qrcodebilldetail number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set qrcodebilldetail='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column qrcodebilldownload number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set qrcodebilldownload='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' The doubled space before the column name does not matter to the SQL parser, which
            ' treats runs of whitespace as a single separator.
            cmd = New OleDbCommand("alter table salessetup add column  purmiddleextrahide number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set  purmiddleextrahide='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column pointofsalecursor text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' pointofsalecursor is text whose starting value is the word 'SALE'.
            cmd = New OleDbCommand("update salessetup set pointofsalecursor='SALE'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column wholsalepossalecalc text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' wholsalepossalecalc starts at the single letter 'A'.
            cmd = New OleDbCommand("update salessetup set wholsalepossalecalc='A'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' pointofstockouthome and pointofpurchasecalc are text seeded with '0', unlike the
            ' numeric pointofsale… columns added before them.
            cmd = New OleDbCommand("alter table salessetup add column pointofstockouthome text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set pointofstockouthome='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column pointofpurchasecalc text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set pointofpurchasecalc='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column godownbranchnoyes text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' godownbranchnoyes is a text column seeded with 'N'.
            cmd = New OleDbCommand("update salessetup set godownbranchnoyes='N'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' salesmanshohide and salegstnoshowhide are numeric with a default of 0, and their
            ' extra spaces are again harmless whitespace.
            cmd = New OleDbCommand("alter table salessetup add column  salesmanshohide number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set  salesmanshohide='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column  salegstnoshowhide number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set  salegstnoshowhide='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' printseries starts at 'R' and printdoswin, added next, at 'WIN'. Both are text
            ' columns holding word or letter codes.
            cmd = New OleDbCommand("alter table salessetup add column printseries text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set printseries='R'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column printdoswin text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set printdoswin='WIN'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' salewithestbillwholsale is a separate numeric column from the earlier salewithest.
            ' Each has its own 0 default and is set independently.
            cmd = New OleDbCommand("alter table salessetup add column salewithestbillwholsale number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set  salewithestbillwholsale='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column  printdirectsale number", cnt)
            cmd.ExecuteNonQuery()
            ' printdirectsale and autopackqtyone are numeric columns seeded with 1, while
            ' productandaccountdetails between them starts at 0.
            cmd = New OleDbCommand("update salessetup set  printdirectsale='1'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column productandaccountdetails number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set  productandaccountdetails='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column autopackqtyone number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set  autopackqtyone='1'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column saleentryfrightname text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' saleentryfrightname and saleentryaddlessname store label text, seeded exactly as
            ' 'Frieght.' and 'Add/less.'.
            cmd = New OleDbCommand("update salessetup set saleentryfrightname='Frieght.'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table salessetup add column saleentryaddlessname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set saleentryaddlessname='Add/less.'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' seriesshowsale is numeric and begins at 0.
            cmd = New OleDbCommand("alter table salessetup add column seriesshowsale number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set seriesshowsale='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' Like every step, the last one reports nothing, and the Sub returns no result. A caller
        ' cannot tell which columns were added and which already existed, and on return the shared
        ' cmd refers to the last command built here.
        Try
            cmd = New OleDbCommand("alter table salessetup add column salewholposretail number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salessetup set salewholposretail='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
