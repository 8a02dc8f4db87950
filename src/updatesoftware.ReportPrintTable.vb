' Prepares the reporta table in the database reached through cnt so that report printing has an
' empty table with a fixed set of columns to fill. The single method first deletes every row, then
' creates the table if it is absent, then tries to add each of 214 named columns one at a time,
' letting any step fail without stopping the rest. Every statement goes through the shared cmd
' field, and every failure is absorbed by an empty Catch, so the method returns normally whatever
' state the database is in. The layout only grows: columns are added but never dropped or retyped,
' and the row delete is always the first statement run.
Imports System
Imports System.IO.Ports
Imports System.Drawing.Imaging
Imports System.Windows.Forms
Imports System.Net.NetworkInformation
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Excel = Microsoft.Office.Interop.Excel
Imports Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System.Timers


Partial Public Class updatesoftware
    Inherits Form

    ''' <summary>
    ''' The method returns nothing and lets no exception escape, so its result is only the state of
    ''' reporta, and a caller cannot tell whether the table ended up complete. cnt must be open
    ''' before the call. On a closed connection every ExecuteNonQuery throws
    ''' InvalidOperationException, each is caught, and the method finishes having changed nothing.
    ''' The same silent outcome follows if cnt has a pending local transaction, because none of the
    ''' commands here is given one. Call it before writing any rows for a print, never after, since
    ''' its first statement empties the table.
    ''' </summary>
    Public Sub reportprintsetup()
        Try
            ' Runs first so rows from an earlier print are gone before new ones are written. Where
            ' reporta does not exist yet, this throws and is ignored, and the create below makes
            ' the table. The delete * form is Access SQL; standard SQL has no asterisk after
            ' delete.
            cmd = New OleDbCommand("delete * from  reporta", cnt)
            ' The statement has no Where clause, so every row goes, whichever print wrote it. The
            ' row count that ExecuteNonQuery returns is discarded. Columns are untouched, so the
            ' table keeps whatever layout earlier calls built.
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        ' If the create fails for a reason other than an existing table, such as cnt being closed,
        ' the ALTER blocks below fail for the same reason, and reporta is still missing when the
        ' method returns.
        Try
            ' Creates the table with r1 only; every other column comes from the ALTER steps that
            ' follow. When reporta already exists this throws, and the update in the same Try is
            ' skipped along with it.
            cmd = New OleDbCommand("create table reporta (r1 text(255));", cnt)
            ' The table gets no primary key, index or unique constraint, here or below. Identical
            ' rows are therefore allowed, and rows come back in no guaranteed order unless a query
            ' sorts them.
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update reporta set r1='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        ' Adds r1 to a reporta that exists without it. On a table just made by the create above,
        ' r1 already exists, so the ALTER throws and the Catch absorbs it. That duplicate-column
        ' error is what lets every following step run again on each call without touching a column
        ' that is already there.
        Try
            cmd = New OleDbCommand("alter table reporta add column r1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            ' Runs only after the ALTER has succeeded, so the column is already added by this
            ' point. reader is a shared field this method never opens. Any exception from closing
            ' it lands in the same Catch and does not undo the column. When the column already
            ' exists, the ALTER throws first and this line is skipped. The same holds in every
            ' block below.
            reader.Close()
        Catch ex As Exception
        End Try
        ' Each block stands alone: a failure adds nothing for that column and the method moves on.
        ' A wrong type name, or a column name the database rejects, is never reported. The column
        ' is simply absent, and code that later reads or writes it fails there instead. To add a
        ' column, append a block of the same form; existing databases pick it up the next time
        ' this method runs. Nothing here drops or alters a column that already exists. Changing
        ' the type in a block therefore has no effect on databases where that column is already
        ' present.
        Try
            ' Worked trace for the first call on a database without reporta: the delete throws,
            ' the create succeeds and the update runs, and the r1 ALTER throws as a duplicate.
            ' This block and the 212 after it each then add a column, giving 214. On the next call
            ' the delete succeeds and the create throws, so the update is skipped, and all 214
            ' ALTER blocks throw. The table keeps its 214 columns.
            cmd = New OleDbCommand("alter table reporta add column r2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' Every text(255) column holds at most 255 characters. A longer value is rejected when
        ' written, so writers must fit values to that length.
        Try
            cmd = New OleDbCommand("alter table reporta add column r3 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' New columns are added with no default and no NOT NULL, so any row already in the
            ' table gets Null in them. Normally the delete at the top has emptied the table first,
            ' so this matters only when that delete failed while the table existed.
            cmd = New OleDbCommand("alter table reporta add column r4 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' The value ExecuteNonQuery returns is ignored for every ALTER. Success shows only as
            ' the absence of an exception, which is why the Catch is all that separates an added
            ' column from a skipped one.
            cmd = New OleDbCommand("alter table reporta add column r5 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Each block replaces the OleDbCommand held in cmd with a new one. After the method
            ' returns, cmd therefore holds the inwordsamt ALTER, whether or not that statement
            ' succeeded. Code that reuses cmd afterwards has to set its CommandText first.
            cmd = New OleDbCommand("alter table reporta add column r6 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' On a reporta that already has only some of these columns, only the missing names are
            ' added, each placed after the table's existing columns. For example, a table holding
            ' just r1 to r40 gains r41 to r59, then r60, ro61 to ro70, r61 to r80 and the rest, in
            ' the order the blocks appear here.
            cmd = New OleDbCommand("alter table reporta add column r7 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' ex is never read in any Catch here, so the database's message for a failed step is
            ' discarded. A duplicate-column error and, say, an error from a table in use look the
            ' same from outside.
            cmd = New OleDbCommand("alter table reporta add column r8 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' On a repeat call each of these blocks throws once. A call against a complete table
            ' therefore raises and catches 215 exceptions in a row, the create plus 214 ALTERs,
            ' and this cost recurs on every call.
            cmd = New OleDbCommand("alter table reporta add column r9 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Closing an OleDbDataReader that is already closed does nothing. Once one block has
            ' reached this line, the same line in later blocks has no further effect.
            cmd = New OleDbCommand("alter table reporta add column r10 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r11 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r12 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r13 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r14 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r15 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r16 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r17 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r18 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r19 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' In a newly created table r1 to r59 take positions 1 to 59, so for these columns the
            ' number in the name matches the position. A reader over select * sees r20 at
            ' zero-based ordinal 19.
            cmd = New OleDbCommand("alter table reporta add column r20 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r21 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r22 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r23 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r24 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r25 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r26 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r27 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r28 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r29 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r30 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table reporta add column r31 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r32 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table reporta add column r33 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r34 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r35 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r36 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r37 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r38 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r39 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r40 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Nothing in this method ties any rN column to a particular value. The table accepts
            ' whatever text a writer puts in each, up to the length cap.
            cmd = New OleDbCommand("alter table reporta add column r41 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r42 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r43 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r44 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r45 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r46 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r47 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r48 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r49 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r50 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Because every call clears reporta, none of these columns keeps data from one print
            ' to the next. The table holds only what has been written since the last call.
            cmd = New OleDbCommand("alter table reporta add column r51 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r52 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r53 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r54 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r55 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r56 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r57 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r58 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r59 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        ' r60 is the only r column declared as a number; r1 to r59 and r61 to r80 are text. The
        ' decimal type is given with no precision or scale, so the database default decides what
        ' it keeps. Sorting and summing on r60 are numeric, unlike on the text columns.
        Try
            ' In a new table r60 sits at position 60, which is zero-based ordinal 59 in a select *
            ' reader. Its values come back from a reader as Decimal, not as String like the
            ' neighbouring columns.
            cmd = New OleDbCommand("alter table reporta add column r60 decimal", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' ro61 to ro70 are OLE Object fields and hold binary data, not text. Their names differ
        ' from r61 to r70, which are added next, so both sets exist side by side. In a newly
        ' created table, columns take the order in which they are added here, which puts ro61 to
        ' ro70 between r60 and r61. Anything that reads columns by position rather than by name
        ' depends on this order. On an older table that already had some of these columns, the
        ' order can differ.
        Try
            ' ro61 lands at position 61 in a new table, ordinal 60, directly after r60. OLE Object
            ' fields are not bound by the 255-character cap of the text columns, and a reader
            ' returns their contents as byte arrays.
            cmd = New OleDbCommand("alter table reporta add column ro61 OLEObject", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column ro62 OLEObject", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        Try
            cmd = New OleDbCommand("alter table reporta add column ro63 OLEObject", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column ro64 OLEObject", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column ro65 OLEObject", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column ro66 OLEObject", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column ro67 OLEObject", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column ro68 OLEObject", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column ro69 OLEObject", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column ro70 OLEObject", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


        ' r61 to r80 follow the binary columns. Moving these blocks above ro61 would change column
        ' positions in tables created afterwards, but not in existing ones.
        Try
            ' In a new table r61 sits at position 71, ten places after r60, because ro61 to ro70
            ' fill positions 61 to 70. From here to r80 the number in the name and the position
            ' therefore differ by ten, and r80 is at 90. Code that maps an rN name to a column
            ' index needs that offset.
            cmd = New OleDbCommand("alter table reporta add column r61 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r62 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r63 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r64 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r65 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r66 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r67 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r68 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r69 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r70 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r71 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r72 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r73 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r74 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r75 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r76 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r77 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r78 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r79 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column r80 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        ' Column names are used exactly as written in these statements, and any code that reads or
        ' writes reporta must use the same spelling. Renaming a column in its ALTER adds a second
        ' column on existing databases and leaves the old one in place, since nothing here removes
        ' columns.
        Try
            ' companyname begins the 21 company columns, which fill positions 91 to 111 in a new
            ' table.
            cmd = New OleDbCommand("alter table reporta add column companyname text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column companyadd1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column companyadd2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column companyadd3 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Kept as text, a pin code or a phone number keeps leading zeros and symbols such as a
            ' leading plus exactly as written. A numeric column would drop them: "0123" would come
            ' back as 123.
            cmd = New OleDbCommand("alter table reporta add column companypincode text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column companystate text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column companygstin text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column companydlno text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column companyregno text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column companyfssaino text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column companyphone1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column companyphone2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column companyemailid text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column companywesite text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column companycityname text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' The expiry columns companydlnoexp, companyregnoexp, companygstnoexp and companymfgnoexp
        ' are text like the rest. Any date in them is stored exactly as the characters written, in
        ' whatever format the writer used.
        Try
            cmd = New OleDbCommand("alter table reporta add column companydlnoexp text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column companyregnoexp text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column companygstnoexp text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' companymfgno sits between companygstnoexp and companymfgnoexp, so in a new table the
            ' expiry fields are not contiguous. They take positions 106, 107 and 108, then 110,
            ' with companymfgno at 109.
            cmd = New OleDbCommand("alter table reporta add column companymfgno text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column companymfgnoexp text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column companycountry text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        ' The party group runs to partystatecode. The later party columns for admission, discharge
        ' and status are added after the item group, not here.
        Try
            ' partyname starts the party group at position 112 in a new table. The 54 columns from
            ' here through partystatecode fill positions 112 to 165.
            cmd = New OleDbCommand("alter table reporta add column partyname text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyadd1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyadd2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyadd3 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' partymob1, partymob2 and partymob3 are three separate text columns. Nothing here
            ' orders them or keeps them distinct, so the same number can appear in more than one.
            cmd = New OleDbCommand("alter table reporta add column partymob1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partymob2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partymob3 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partypincode text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyrelation text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyrelationname text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partygender text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' partyageyear, partyagemonth and partyagedays are separate text fields. Nothing here
            ' derives them from partydob or from one another, so an age can be held as three
            ' independent values such as "1", "2" and "0".
            cmd = New OleDbCommand("alter table reporta add column partyageyear text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyagemonth text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyagedays text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyagestate text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyagecountry text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyoccupation text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' Dates such as partydob, partybilldate and partyotherdate are text. Ordering or filtering
        ' on them in SQL compares characters, so a value beginning "10/" sorts before one
        ' beginning "9/", whatever dates they stand for.
        Try
            cmd = New OleDbCommand("alter table reporta add column partydob text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' partyregno, partymanualregno and partytodayno are independent text columns with no
            ' unique constraint, so the same value may appear in many rows.
            cmd = New OleDbCommand("alter table reporta add column partyregno text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partymanualregno text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partytodayno text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partybilldate text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyotherdate text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Being text, a bill number keeps any prefix or leading zeros exactly as written.
            ' Comparing bill numbers in SQL goes character by character, so "B10" sorts before
            ' "B9".
            cmd = New OleDbCommand("alter table reporta add column partybillno text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyheight text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyweight text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' partyremarks, partydiagnosis and partyshiptodetails take free text but are still capped
        ' at 255 characters.
        Try
            cmd = New OleDbCommand("alter table reporta add column partyremarks text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' An empty string and Null are distinct values in these text columns. A reader returns
            ' String.Empty for one and DBNull.Value for the other, so code that parses
            ' partypaidfee or the other fee and amount columns meets both cases.
            cmd = New OleDbCommand("alter table reporta add column partypaidfee text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyrefroomno text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyrefdoctor text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partydiagnosis text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyconsltant text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partytype text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partymaritalstatus text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partybilltime text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyspo2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyprbpm text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyviewfee text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyduesamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partytitle text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' partycashrec and partyonlinerec are separate text fields. Nothing here requires
            ' their parsed sum to match partybillamt or any other column.
            cmd = New OleDbCommand("alter table reporta add column partycashrec text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyonlinerec text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyonlinetype text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partychddno text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        ' Bill totals, discounts, tax, adjustments and round-off are text, not numbers. Comparing
        ' them in SQL works on characters: "100" sorts before "9". A SUM over them needs each
        ' value converted first, and any arithmetic must parse them back to numbers.
        Try
            cmd = New OleDbCommand("alter table reporta add column partybillamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partydisamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partytaxamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyaddlessamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyadjamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyfrieghtamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Parsing these amounts back depends on the culture in use. "1,234.50" parses as
            ' 1234.5 under a culture with comma grouping and a dot for decimals, but not under one
            ' that uses a comma for decimals.
            cmd = New OleDbCommand("alter table reporta add column partyroundedoff text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyshiptodetails text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partycnamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' partystatecode closes the first party group, at position 165 in a new table. As
            ' text, a code such as "07" keeps its leading zero.
            cmd = New OleDbCommand("alter table reporta add column partystatecode text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try

        ' Every rate, quantity, percentage and amount in the item group is also text, so the same
        ' conversion rule applies before any total or comparison. The three discount percentages
        ' and three discount amounts are separate fields, and nothing here links a percentage to
        ' its amount.
        Try
            ' itemservicename opens the 42 item columns, which fill positions 166 to 207 in a new
            ' table.
            cmd = New OleDbCommand("alter table reporta add column itemservicename text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemqty text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemfree text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemrate text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' This column is named iitemhsncode, with two leading i's, unlike its neighbours. Any
            ' statement that reads or writes it must use that exact form.
            cmd = New OleDbCommand("alter table reporta add column iitemhsncode text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemdisper1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemdisper2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemdisper3 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemdisamt1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemdisamt2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemdisamt3 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemgstper text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' itemgstper, itemtaxableamt and itemtaxamt are stored independently. Nothing here
            ' checks that the tax equals the taxable amount times the percentage, for example that
            ' 1000 at 18 gives 180.
            cmd = New OleDbCommand("alter table reporta add column itemtaxableamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemtaxamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemnetrate text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemnetamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemunit text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemgroup text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemcompany text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column item text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemtotalamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemserialno text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' itemexpdate is text, like the party dates. A month-and-year form and a full
            ' day-month-year form are both accepted, and any comparison between them is by
            ' characters only.
            cmd = New OleDbCommand("alter table reporta add column itemexpdate text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itembatchno text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' itemsalerate, itemtraderate, itempurrate, itemactualrate and itemmrprate are five
            ' more rate columns beside itemrate and itemnetrate. None is computed from another in
            ' this method.
            cmd = New OleDbCommand("alter table reporta add column itemsalerate text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemtraderate text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itempurrate text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemscheme text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemactualrate text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemmrprate text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' Barcodes and code numbers stay exactly as written, leading zeros included: "00123"
            ' keeps all five characters instead of becoming 123.
            cmd = New OleDbCommand("alter table reporta add column itembarcode text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemcodeno text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemremarks text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemnotes text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemdrname text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemparameter text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' itemfillresult, itemnormalrange and itemarrowmark are independent text fields.
            ' Nothing here compares a result with its range or sets the arrow mark from them.
            cmd = New OleDbCommand("alter table reporta add column itemfillresult text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemnormalrange text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemarrowmark text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' itemextra1 to itemextra3 close the item group at positions 205 to 207 in a new
            ' table. Like every other item column, they are text(255).
            cmd = New OleDbCommand("alter table reporta add column itemextra1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemextra2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column itemextra3 text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' partyadmittdate, partydischargedate, partyadmitttime, partydischargetime and partystatus
        ' are added after the item columns despite their names. On a newly created table they
        ' therefore sit after itemextra3, not beside the other party columns, with itemservicedate
        ' between them.
        Try
            ' In a new table partyadmittdate is at position 208. The six columns from here to
            ' partystatus fill positions 208 to 213, with itemservicedate at 210.
            cmd = New OleDbCommand("alter table reporta add column partyadmittdate text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partydischargedate text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            ' As text, the service date and the admission and discharge dates beside it cannot be
            ' subtracted in SQL until each value is converted. No length of stay is derived
            ' anywhere here.
            cmd = New OleDbCommand("alter table reporta add column itemservicedate text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partyadmitttime text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partydischargetime text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        Try
            cmd = New OleDbCommand("alter table reporta add column partystatus text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try
        ' Added last, so on a newly created table this is the final column. Being text(255), it
        ' limits an amount written out in words to 255 characters.
        Try
            ' With inwordsamt the full list comes to 214 columns: r1 to r80, ro61 to ro70, 21
            ' company columns, 54 party columns, 42 item columns, 6 admission, service-date and
            ' status columns, and this one. An Access table holds at most 255 fields, so no more
            ' than 41 further blocks can be appended.
            cmd = New OleDbCommand("alter table reporta add column inwordsamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch ex As Exception
        End Try


    End Sub

End Class
