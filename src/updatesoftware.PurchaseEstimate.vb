' Brings the purchaseentryestimate table up to a fixed column layout by running schema commands
' over the OleDb connection cnt. purchaseestimatesetup first tries to create the table, then runs
' one Try block per column. In each block an ALTER TABLE adds the column, and only if that
' succeeds does an UPDATE write '0' into it for every existing row. Every exception is swallowed,
' so a column that already exists keeps its stored data, and the method can run again on a
' database of any age. cmd, cnt and reader are variables shared with the rest of the class, and
' cnt has to be open before the call.
Imports System.Drawing.Printing
Imports WebCam_Capture
Imports System.Data.OleDb
Imports CrystalDecisions.Shared
Imports System.Drawing.Drawing2D
Imports CrystalDecisions.CrystalReports.Engine
Imports Microsoft.Office.Interop
Imports System
Partial Public Class updatesoftware
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each Try block stands alone. A failure anywhere in a block skips only the rest of that
    ''' block, and control goes on to the next column. The only ordering need is that the table
    ''' exists before the ALTERs; no later column depends on an earlier one.
    ''' </summary>
    Sub purchaseestimatesetup()
        ' If cnt is closed or broken, every ExecuteNonQuery throws and each Catch hides it. The
        ' method then returns with nothing changed and gives the caller no sign of this.
        Try
            ' On a database without the table, this creates it with only entryno. If the table
            ' already exists, the CREATE throws and the Catch skips the UPDATE below as well.
            cmd = New OleDbCommand("create table purchaseentryestimate (entryno number);", cnt)
            cmd.ExecuteNonQuery()
            ' Right after a successful CREATE the table has no rows, so this UPDATE changes zero
            ' rows.
            cmd = New OleDbCommand("update purchaseentryestimate set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        ' Covers a table that exists but lacks entryno. When the CREATE above has just run,
        ' entryno is already present, so this ALTER throws and the whole block is skipped.
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column entryno number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set entryno='0'", cnt)
            cmd.ExecuteNonQuery()
            ' reader.Close is reached only after both commands succeed. Any exception it raises
            ' lands in this Catch, after the column has already been added and filled.
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            ' Example: if invno already exists, this ALTER throws, the UPDATE never runs, and
            ' stored invoice numbers keep their values. If invno is missing, the column is added
            ' and every existing row gets '0'.
            cmd = New OleDbCommand("alter table purchaseentryestimate add column invno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set invno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column invseries text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set invseries='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            ' invdate is one of only two datetime columns in the list; entrydate is the other. All
            ' other date- or time-like data here is text or number.
            cmd = New OleDbCommand("alter table purchaseentryestimate add column invdate datetime", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set invdate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            ' invtime is declared text(255), not datetime, so time values are stored and read back
            ' as strings.
            cmd = New OleDbCommand("alter table purchaseentryestimate add column invtime text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set invtime='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column accountname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set accountname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column address1 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set address1='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column address2 text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set address2='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column mobileno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set mobileno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column drname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set drname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column invnotes text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set invnotes='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            ' Money columns from here on are declared number, yet their UPDATEs still use the
            ' quoted literal '0', the same form as the text columns.
            cmd = New OleDbCommand("alter table purchaseentryestimate add column totalamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set totalamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column totaldis number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set totaldis='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column totaltax number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set totaltax='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column adjamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set adjamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column frieghtamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set frieghtamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column cashdisper number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set cashdisper='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column cashdisamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set cashdisamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            ' As with every block, the fill runs only in the same call that creates the column.
            ' Rows inserted later get whatever value their INSERT supplies.
            cmd = New OleDbCommand("alter table purchaseentryestimate add column roundedamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set roundedamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column netamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set netamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column receiveamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set receiveamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            ' invmode is text(255), so whatever mode values the rest of the program writes are
            ' kept as plain strings. Existing rows start at '0'.
            cmd = New OleDbCommand("alter table purchaseentryestimate add column invmode text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set invmode='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column transportname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set transportname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column vehicalname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set vehicalname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            ' vehicalname is attempted a second time. The block above has either just added it or
            ' found it already present, so this ALTER throws and the block has no effect.
            cmd = New OleDbCommand("alter table purchaseentryestimate add column vehicalname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set vehicalname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column ewaybillno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set ewaybillno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column personname text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set personname='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column orderno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set orderno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column cnnoon text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set cnnoon='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            ' entrytype is text(255). Rows that existed before this column was added read back '0'
            ' here, not a real entry type.
            cmd = New OleDbCommand("alter table purchaseentryestimate add column entrytype text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set entrytype='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            cmd = New OleDbCommand("alter table purchaseentryestimate add column challanno text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set challanno='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            ' previesnetamt is stored as text(255), unlike netamt and the other amounts, which are
            ' number. Values read from it come back as strings and need converting before any
            ' arithmetic.
            cmd = New OleDbCommand("alter table purchaseentryestimate add column previesnetamt text(255)", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set previesnetamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            ' entrydate is added as datetime, separate from invdate. Rows that existed before this
            ' upgrade get the same '0' fill as every other new column.
            cmd = New OleDbCommand("alter table purchaseentryestimate add column entrydate datetime", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set entrydate='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
        Try
            ' A column added later should follow the same pattern: a Try with the ALTER, then the
            ' UPDATE to '0', then an empty Catch. That keeps repeated runs from resetting data or
            ' halting partway through.
            cmd = New OleDbCommand("alter table purchaseentryestimate add column invoiceamt number", cnt)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update purchaseentryestimate set invoiceamt='0'", cnt)
            cmd.ExecuteNonQuery()
            reader.Close()
        Catch EX As Exception

        End Try
    End Sub

End Class
