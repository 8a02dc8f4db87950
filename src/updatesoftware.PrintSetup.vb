' Brings the printsetupcui table of print layout settings up to the full column set through the
' shared OleDb connection cnt and command field cmd, so one routine serves both a new database and
' one made before some columns existed. Each column is added by its own ALTER TABLE in its own Try
' block, and its default is written only when that ALTER succeeds, so a column that already exists
' keeps its stored value. Apart from formatname, settings come in groups of five columns: a text
' value, a font size defaulting to '9', left-right and up-down offsets, and an on-off flag
' defaulting to '0'. Every error is swallowed, so the caller never learns which columns were
' created.
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO.File
Imports System.IO.Directory

Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Needs cnt to be an open connection before the call; a closed one makes every ExecuteNonQuery
    ''' throw, each empty Catch absorbs it, and the method returns with nothing changed. Running it
    ''' again is harmless, because every ALTER then fails on an existing column and no UPDATE runs,
    ''' so values the user has edited are never reset to defaults.
    ''' </summary>
    Sub printsetupcui()

        ' The CREATE TABLE must come before any ALTER, because each later block assumes the table
        ' exists; once the table exists, this CREATE fails and control jumps straight to the
        ' Catch.
        Try

            'print methode 2 on update setup table
            '/////////////////////////printsetupcui///////////////////////////////////
            cmd = New OleDbCommand("create table printsetupcui (formatname text(255));", cnt)
            ' On a fresh database this makes an empty table with only the formatname column; it
            ' does not insert a row.
            cmd.ExecuteNonQuery()
            ' The UPDATE has no WHERE clause, so it writes every row. Right after the CREATE the
            ' table has zero rows, so it changes nothing; a row added later starts with formatname
            ' empty unless the inserting code sets it.
            cmd = New OleDbCommand("update printsetupcui set formatname='0'", cnt)
            cmd.ExecuteNonQuery()

        Catch ex As Exception

        End Try
        ' This block adds formatname again and is meant for a table that exists without that
        ' column. When the CREATE above has just made formatname, this ALTER fails on the
        ' duplicate column and the 'print1' UPDATE is skipped.
        Try

            ' Every ALTER in this method is the guard for the UPDATE after it: if the column
            ' already exists, the exception leaves the Try before the default is written.
            cmd = New OleDbCommand("alter table printsetupcui add column formatname text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' With one settings row in the table, this sets formatname on that row; with several
            ' rows, all of them get 'print1', because no row is singled out.
            cmd = New OleDbCommand("update printsetupcui set formatname='print1'", cnt)
            cmd.ExecuteNonQuery()
            ' reader is a shared field, not opened here; Close runs only after both commands have
            ' succeeded, and any exception it raises falls into the same empty Catch, after the
            ' column is already added and seeded.
            reader.Close()
        Catch ex As Exception

        End Try

        ' The printhead group starts here: a heading text plus its size, two offsets and an on-off
        ' flag, each added and seeded on its own so a partial schema gets only the columns it
        ' lacks.
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column printheadname text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' The heading defaults to 'print1', the same text used as the formatname default in
            ' the block above.
            cmd = New OleDbCommand("update printsetupcui set printheadname='print1'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        ' This setting is named printheadsize, not printheadfontsize as in every later group, so
        ' code that builds column names from a group prefix must treat it separately.
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column printheadsize text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' Sizes are stored as text(255), so '9' is a string; code that reads it must convert
            ' it to a number before using it as a font size.
            cmd = New OleDbCommand("update printsetupcui set printheadsize='9'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            ' Offsets are also text columns defaulting to '0', so an unconverted value read back
            ' is the string "0", not the integer 0.
            cmd = New OleDbCommand("alter table printsetupcui add column printheadleftright text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set printheadleftright='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column printheadupdown text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set printheadupdown='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        ' The on-off flag defaults to '0' like the offsets. Which of '0' and '1' means shown is
        ' decided by the code that reads the flag, not by this table.
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column printheadonoff text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set printheadonoff='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        ' From here on each printed field follows the same five-block pattern as printhead. To add
        ' a new field, copy all five blocks with the new prefix; because each block is
        ' independent, old databases pick up just the new columns the next time this runs.
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyname text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' The company name defaults to the placeholder '0', the same value used for the
            ' offsets and flags, instead of readable sample text as the email, website, DLNO,
            ' GSTNO and food licence fields get.
            cmd = New OleDbCommand("update printsetupcui set companyname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        ' companyfontsize follows the prefix-plus-fontsize naming that every group below uses.
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyfontsize text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyfontsize='9'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyleftright text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyleftright='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyupdown text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyupdown='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyonoff text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyonoff='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        ' The first address line gets the full group of five columns with the companyadd1 prefix;
        ' its text defaults to '0' like the company name.
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyadd1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyadd1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyadd1fontsize text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyadd1fontsize='9'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyadd1leftright text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyadd1leftright='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyadd1updown text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyadd1updown='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyadd1onoff text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyadd1onoff='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        ' The second address line repeats the companyadd1 pattern with the companyadd2 prefix and
        ' the same defaults, so the two lines can be sized, moved and switched on or off
        ' independently.
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyadd2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyadd2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyadd2fontsize text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyadd2fontsize='9'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyadd2leftright text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyadd2leftright='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyadd2updown text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyadd2updown='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyadd2onoff text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyadd2onoff='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        ' The email group's text is seeded with the word 'email', so a first print shows a visible
        ' placeholder until the real address is entered.
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyemail text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' As with every seed, this UPDATE reaches only rows that already exist; on a table
            ' with zero rows it affects nothing.
            cmd = New OleDbCommand("update printsetupcui set companyemail='email'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyemailfontsize text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyemailfontsize='9'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyemailleftright text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyemailleftright='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyemailupdown text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyemailupdown='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyemailonoff text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyemailonoff='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        ' The website group matches the email group, with 'website' as its placeholder text.
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companywebsite text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companywebsite='website'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companywebsitefontsize text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companywebsitefontsize='9'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companywebsiteleftright text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companywebsiteleftright='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companywebsiteupdown text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companywebsiteupdown='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companywebsiteonoff text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companywebsiteonoff='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        ' The mobile number group defaults its text to '0', like the company name and address
        ' lines, not to a word placeholder.
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companymobno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companymobno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companymobnofontsize text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companymobnofontsize='9'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companymobnoleftright text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companymobnoleftright='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companymobnoupdown text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companymobnoupdown='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companymobnoonoff text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companymobnoonoff='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        ' The DLNO group's text is seeded with the literal 'DLNO' as a visible placeholder; its
        ' size, offsets and flag use the usual '9' and '0' defaults.
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companydlno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companydlno='DLNO'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companydlnofontsize text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companydlnofontsize='9'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companydlnoleftright text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companydlnoleftright='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companydlnoupdown text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companydlnoupdown='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companydlnoonoff text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companydlnoonoff='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        ' The GST number group repeats the same five columns, seeded with the placeholder 'GSTNO'.
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companygstno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companygstno='GSTNO'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companygstnofontsize text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companygstnofontsize='9'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companygstnoleftright text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companygstnoleftright='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companygstnoupdown text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companygstnoupdown='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companygstnoonoff text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companygstnoonoff='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        ' The food licence group uses 'FOOD LIC NO' as its placeholder; the spaces fit easily
        ' within text(255).
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyfoodno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyfoodno='FOOD LIC NO'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyfoodnofontsize text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyfoodnofontsize='9'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyfoodnoleftright text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyfoodnoleftright='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyfoodnoupdown text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyfoodnoupdown='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyfoodnoonoff text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyfoodnoonoff='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        ' Three free text lines follow, each a full five-column group. companyline1 is seeded with
        ' a dotted marker holding the digit 1, so the printed position of each line is easy to
        ' tell apart on a test print.
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyline1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyline1='....1.......'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyline1fontsize text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyline1fontsize='9'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        ' Even if this ALTER fails, the next block still runs, because each column sits in its own
        ' Try; one bad statement never stops the rest of the upgrade.
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyline1leftright text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyline1leftright='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyline1updown text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyline1updown='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyline1onoff text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyline1onoff='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        ' companyline2 repeats the line1 group, with a marker holding the digit 2.
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyline2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyline2='....2.......'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyline2fontsize text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyline2fontsize='9'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyline2leftright text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyline2leftright='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyline2updown text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyline2updown='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyline2onoff text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyline2onoff='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try


        ' companyline3 repeats the same group a third time, with a marker holding the digit 3.
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyline3 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyline3='....3.......'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyline3fontsize text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyline3fontsize='9'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyline3leftright text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyline3leftright='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyline3updown text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyline3updown='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column companyline3onoff text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set companyline3onoff='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        '///////////////////////itemheader
        Try

            ' The item header text uses the memo type, not text(255), so its length is not held to
            ' the 255-character limit that every other column here has.
            cmd = New OleDbCommand("alter table printsetupcui add column itemheadername memo", cnt)
            cmd.ExecuteNonQuery()
            ' The default header is one string of column captions, each padded with spaces and
            ' separated by colons; the spacing sets how the captions line up across the printed
            ' page, so editing the text shifts the column layout.
            cmd = New OleDbCommand("update printsetupcui set itemheadername='SNO : ITEM NAME          : BARCH NO       : MRP     : SALE     : QTY    : DIS%   : AMOUNT   : GST %  : GST AMT :'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        ' The item header has the same size, offset and flag columns as the other groups, so the
        ' code that prints it can read it the same way.
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column itemheaderfontsize text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set itemheaderfontsize='9'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column itemheaderleftright text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set itemheaderleftright='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

        Try

            cmd = New OleDbCommand("alter table printsetupcui add column itemheaderupdown text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set itemheaderupdown='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try
        ' Last block of the method; nothing after it checks that the earlier blocks succeeded, so
        ' a table can end with any subset of these columns if some ALTERs failed for reasons other
        ' than the column already existing.
        Try

            cmd = New OleDbCommand("alter table printsetupcui add column itemheaderonoff text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update printsetupcui set itemheaderonoff='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception

        End Try

    End Sub

End Class
