' Brings an OleDb database's schema up to the layout the rest of the form expects by creating four
' tables and adding columns to them one at a time. Every method runs a chain of independent Try
' blocks that reuse the shared cmd, cnt and reader fields, so cnt must already be open before any
' of them is called. A CREATE TABLE or ALTER TABLE that fails, for example because the table or
' column already exists, is swallowed and the next block still runs, so the same method can be run
' on both new and older databases. Most column adds are followed, in the same block, by an UPDATE
' that fills existing rows with a default, so that default is written only when the column is new.
Imports System.Data.OleDb

Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up medicinemoreinfo with a product name, three Y/N style flags defaulting to 'N', and
    ''' two numeric discount columns defaulting to 0.
    ''' </summary>
    Public Sub itemmoreinfosetup()
        Try
            ' On a database that already has this table, the CREATE fails and control jumps to the
            ' empty Catch, skipping the UPDATE below; the ALTER blocks that follow still run.
            cmd = New OleDbCommand("create table medicinemoreinfo (productname text(255));", cnt)
            cmd.ExecuteNonQuery()
            ' Right after a CREATE the table has no rows, so this UPDATE changes nothing; it only
            ' matters if the table somehow holds rows when it runs.
            cmd = New OleDbCommand("update medicinemoreinfo set productname='N'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        Try
            ' If narcoticitem already exists, this ALTER throws and the UPDATE below is skipped,
            ' so flags already stored in that column are not reset to 'N'.
            cmd = New OleDbCommand("alter table medicinemoreinfo add column narcoticitem text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update medicinemoreinfo set narcoticitem='N'", cnt)
            cmd.ExecuteNonQuery()
            ' Runs only after the ALTER and UPDATE have succeeded, so an exception from this call
            ' is caught without undoing the column change above it.
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table medicinemoreinfo add column scheduleh text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update medicinemoreinfo set scheduleh='N'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table medicinemoreinfo add column scheduleh1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update medicinemoreinfo set scheduleh1='N'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' itemdisper and itemdisamt are numeric, but their default is written as the quoted
            ' literal '0', as in the other numeric columns in this file.
            cmd = New OleDbCommand("alter table medicinemoreinfo add column itemdisper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update medicinemoreinfo set itemdisper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table medicinemoreinfo add column itemdisamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update medicinemoreinfo set itemdisamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets up commissionentry, whose columns are added in the order shown; every added column
    ''' except entrydate gets '0' written into existing rows.
    ''' </summary>
    Public Sub commissionsetup()

        Try
            ' Only the first column, entryno, is created with the table; every later column comes
            ' from its own ALTER so that older copies of the table can gain just the columns they
            ' lack.
            cmd = New OleDbCommand("create table commissionentry (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update commissionentry set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' Example: if the table already holds entryno and accountname, the CREATE fails, this
            ' ALTER fails and keeps the stored account names, then testname is added and every
            ' existing row gets testname '0'.
            cmd = New OleDbCommand("alter table commissionentry add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update commissionentry set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table commissionentry add column testname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update commissionentry set testname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table commissionentry add column testpercentage number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update commissionentry set testpercentage='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table commissionentry add column testamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update commissionentry set testamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table commissionentry add column remarks text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update commissionentry set remarks='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The column name enebalyn is used exactly as written; other code that reads this
            ' column must spell it the same way.
            cmd = New OleDbCommand("alter table commissionentry add column enebalyn text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update commissionentry set enebalyn='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Datetime columns get no default UPDATE, so rows that existed before the column was
            ' added keep a null entrydate.
            cmd = New OleDbCommand("alter table commissionentry add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets up incomeexp, holding income and expense amounts with account, payment mode, cheque
    ''' details and bill adjustment fields; its column set matches journalentry's except for the
    ''' amount columns and the extra drcrname.
    ''' </summary>
    Public Sub paymentsetup()
        Try
            ' billno is the only column present when the table is first created; a failed CREATE
            ' on an existing table does not stop the column additions below.
            cmd = New OleDbCommand("create table incomeexp (billno number);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update incomeexp set billno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' dateentry, like chdate further down, is a datetime column with no default, so
            ' existing rows stay null in it.
            cmd = New OleDbCommand("alter table incomeexp add column dateentry datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table incomeexp add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update incomeexp set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table incomeexp add column remarks text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update incomeexp set remarks='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' incomeamt and expamt are decimal columns kept separately, and each starts at 0 on
            ' rows that existed before the column was added.
            cmd = New OleDbCommand("alter table incomeexp add column incomeamt decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update incomeexp set incomeamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table incomeexp add column expamt decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update incomeexp set expamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table incomeexp add column mode text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update incomeexp set mode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Columns named mode and type are created and updated by name without brackets, in the
            ' same way as the other columns.
            cmd = New OleDbCommand("alter table incomeexp add column type text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update incomeexp set type='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table incomeexp add column chno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update incomeexp set chno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' chdate is added without a following UPDATE, so older rows have no cheque date.
            cmd = New OleDbCommand("alter table incomeexp add column chdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table incomeexp add column person text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update incomeexp set person='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table incomeexp add column billadj text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update incomeexp set billadj='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table incomeexp add column entrytype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update incomeexp set entrytype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' ascno is a number column; on a table being upgraded, every existing row starts with
            ' 0.
            cmd = New OleDbCommand("alter table incomeexp add column ascno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update incomeexp set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' drcrname is added only to incomeexp; journalsetup does not create it for
            ' journalentry.
            cmd = New OleDbCommand("alter table incomeexp add column drcrname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update incomeexp set drcrname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets up journalentry using the same pattern and most of the same columns as incomeexp, but
    ''' with separate credit and debit amounts in place of income and expense amounts.
    ''' </summary>
    Public Sub journalentrysetupACCOUNT()
        Try
            ' A failed CREATE on an existing journalentry table skips only this block; all later
            ' ALTER blocks still try to add their columns.
            cmd = New OleDbCommand("create table journalentry (billno number);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update journalentry set billno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table journalentry add column dateentry datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table journalentry add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update journalentry set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table journalentry add column remarks text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update journalentry set remarks='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' cramt and dramt are separate decimal columns that each default to 0 on existing
            ' rows.
            cmd = New OleDbCommand("alter table journalentry add column cramt decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update journalentry set cramt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table journalentry add column dramt decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update journalentry set dramt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table journalentry add column mode text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update journalentry set mode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table journalentry add column type text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update journalentry set type='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table journalentry add column chno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update journalentry set chno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' As with dateentry, no default is written here, so rows that existed before the
            ' column was added keep a null chdate.
            cmd = New OleDbCommand("alter table journalentry add column chdate datetime", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table journalentry add column person text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update journalentry set person='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try
            cmd = New OleDbCommand("alter table journalentry add column billadj text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update journalentry set billadj='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table journalentry add column entrytype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update journalentry set entrytype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' ascno is the last column added here; the method ends after this block whether or not
            ' the ALTER succeeded.
            cmd = New OleDbCommand("alter table journalentry add column ascno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update journalentry set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub

End Class
