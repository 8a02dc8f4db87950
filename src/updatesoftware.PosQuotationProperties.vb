' Brings a database schema up to date through OleDb commands run on the form's shared connection
' cnt, reusing the shared command variable cmd for every statement. Each setup method first tries
' to create its table, then adds one column per Try block, and after adding a column runs an
' update that writes zero into that column for every existing row. Any failing step, such as a
' table or column that already exists or a connection that is not open, is caught by an empty
' Catch, and execution moves on to the next block. The methods can therefore be run again on a
' database at any stage, and each run adds only what is missing. The two button handlers open
' other setup forms as windows owned by this one.
Imports System.Data.OleDb
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Brings the saleposdetailsqtn table to its full column set, one Try block per column, in a
    ''' fixed order. Blocks do not depend on one another, so a column that fails to add does not
    ''' stop the columns after it from being added.
    ''' </summary>
    Public Sub saleposdetailsqtn()
        Try

            ' The table is created with only saledate, and every other column comes from the alter
            ' blocks below. If the table already exists, this statement throws and the empty Catch
            ' lets the method carry on to those blocks.
            cmd = New OleDbCommand("create table saleposdetailsqtn (saledate datetime);", cnt)
            cmd.ExecuteNonQuery()

        Catch ex As Exception
        End Try
        Try

            cmd = New OleDbCommand("alter table saleposdetailsqtn add column saledate datetime", cnt)
            cmd.ExecuteNonQuery()

            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The update sits in the same Try as the alter. If invno already exists, the alter
            ' throws and the update is skipped, so existing invno values survive a second run.
            ' Only a newly added column gets reset.
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column invno Number", cnt)
            cmd.ExecuteNonQuery()
            ' Concatenating the literal 0 gives the text update saleposdetailsqtn set invno='0'.
            ' With no Where clause, every row that existed before the column was added gets 0
            ' instead of being left empty.
            cmd = New OleDbCommand("update saleposdetailsqtn set invno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            ' Text columns get the same default, stored as the one-character string 0.
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column partyname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set partyname='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column partyid Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set partyid='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column salebillamt Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set salebillamt='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            ' Each column block repeats the same alter-then-update pair. A column added later
            ' needs its own Try block following this pattern, so that its default is written only
            ' when the column is new.
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column mode text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set mode='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column paymentdetails text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set paymentdetails='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column recamt Number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set recamt='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column person text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set person='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column transport text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set transport='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column lrno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set lrno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column remarks text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set remarks='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            ' From here on, several column types are written in lower case (number, decimal). The
            ' OleDb provider receives the text unchanged.
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column onamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set onamt='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column per number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set per='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column cashdis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set cashdis='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column frieght number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set frieght='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column add1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set add1='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column mob1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set mob1='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column roundedoff number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set roundedoff='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column challanno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set challanno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column roadpermitno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set roadpermitno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            ' This column and adjno are declared decimal, unlike the number columns above. A
            ' change to their precision must be made in the alter text, because no later step
            ' alters an existing column.
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column totalbillfrieght decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set totalbillfrieght='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
        Try
            ' This is the last column added. The method ends here whether or not any of the blocks
            ' succeeded.
            cmd = New OleDbCommand("alter table saleposdetailsqtn add column adjno decimal", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleposdetailsqtn set adjno='" & 0 & "'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Creates purchasepropertiesnew, keyed by entryno, and adds ascno plus four text columns whose
    ''' names end in new. It follows the same one-Try-per-step pattern, so repeated runs leave
    ''' existing columns and their data untouched.
    ''' </summary>
    Public Sub purchasenewprosetup()
        Try
            ' Unlike saleposdetailsqtn, the first column is supplied by the create statement
            ' itself, and no alter block repeats entryno.
            cmd = New OleDbCommand("create table purchasepropertiesnew (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            ' A table that was just created has no rows, so this update changes nothing. If the
            ' table already existed, the create throws first and this update never runs.
            cmd = New OleDbCommand("update purchasepropertiesnew set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            ' On a new table, this default and the ones below also touch no rows. They only change
            ' data when a column is added to a table that already holds entries.
            cmd = New OleDbCommand("alter table purchasepropertiesnew add column ascno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasepropertiesnew set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The text columns take the string 0 as their default, which matches what
            ' saleposdetailsqtn uses for its text columns.
            cmd = New OleDbCommand("alter table purchasepropertiesnew add column mauzanew text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasepropertiesnew set mauzanew='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchasepropertiesnew add column khatanonew text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasepropertiesnew set khatanonew='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchasepropertiesnew add column plotnonew text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasepropertiesnew set plotnonew='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchasepropertiesnew add column rakbanonew text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasepropertiesnew set rakbanonew='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Builds salepropertiesnew with the same columns, types and defaults as purchasenewprosetup
    ''' builds for purchasepropertiesnew. Each table is created and altered independently, so one
    ''' can succeed while the other fails.
    ''' </summary>
    Public Sub salepropertiesnewsetup()
        Try
            cmd = New OleDbCommand("create table salepropertiesnew (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            ' This update runs only right after a successful create, when the table is still
            ' empty.
            cmd = New OleDbCommand("update salepropertiesnew set entryno='0'", cnt)
            cmd.ExecuteNonQuery()

        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salepropertiesnew add column ascno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salepropertiesnew set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' The column name, width and default here are the same as the mauzanew block in
            ' purchasenewprosetup.
            cmd = New OleDbCommand("alter table salepropertiesnew add column mauzanew text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salepropertiesnew set mauzanew='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salepropertiesnew add column khatanonew text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salepropertiesnew set khatanonew='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salepropertiesnew add column plotnonew text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salepropertiesnew set plotnonew='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salepropertiesnew add column rakbanonew text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salepropertiesnew set rakbanonew='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Creates purchasepropertiesold with entryno and ascno, then three text columns whose names
    ''' end in old. Unlike the tables ending in new, it gets no counterpart to mauzanew.
    ''' </summary>
    Public Sub purchaseoldprosetup()
        Try

            ' If purchasepropertiesold already exists, this create throws and the entryno default
            ' below is skipped along with it.
            cmd = New OleDbCommand("create table purchasepropertiesold (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasepropertiesold set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchasepropertiesold add column ascno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasepropertiesold set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' Only the khata, plot and rakba fields are added in their old forms, each as a
            ' 255-character text column defaulting to 0.
            cmd = New OleDbCommand("alter table purchasepropertiesold add column khatanoold text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasepropertiesold set khatanoold='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchasepropertiesold add column plotnoold text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasepropertiesold set plotnoold='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchasepropertiesold add column rakbanoold text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchasepropertiesold set rakbanoold='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Builds salepropertiesold with the same column set as purchaseoldprosetup, again without a
    ''' mauza column. Running the method again adds only the columns that are still missing.
    ''' </summary>
    Public Sub salepropertiesoldsetup()
        Try

            ' The table starts with entryno only, and the blocks below add ascno and the
            ' old-suffixed columns.
            cmd = New OleDbCommand("create table salepropertiesold (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salepropertiesold set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salepropertiesold add column ascno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salepropertiesold set ascno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salepropertiesold add column khatanoold text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salepropertiesold set khatanoold='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table salepropertiesold add column plotnoold text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salepropertiesold set plotnoold='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try
            ' As in the other property tables, a column that already exists makes the alter throw,
            ' so the reset to 0 is skipped and existing data is kept.
            cmd = New OleDbCommand("alter table salepropertiesold add column rakbanoold text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update salepropertiesold set rakbanoold='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

    End Sub
    Public Sub journalentrysetup()

    End Sub

    ''' <summary>
    ''' Adds errorsetupmain to this form's owned forms before showing it. An owned form stays above
    ''' its owner and is minimized and closed along with it.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Me.AddOwnedForm(errorsetupmain)
        errorsetupmain.Show()
    End Sub

    ''' <summary>
    ''' Opens mainsetup as an owned, modeless window. Show returns at once, so this form stays
    ''' usable while mainsetup is open.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Me.AddOwnedForm(mainsetup)
        mainsetup.Show()
    End Sub
End Class
