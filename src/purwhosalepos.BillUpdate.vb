' Saves changes to an existing purchase bill. It first rewrites the header row in purchaseentry,
' keyed by entry number, and then walks the grid twice. The first pass matches each grid line to a
' purchaseentrydetail row by entry number, product, batch and cell 22, and updates the row if
' found or inserts it if not. The second pass matches by product and batch against stockentry,
' adds each line's paid plus free quantity to totalstock, or creates a new stock row. Every
' statement reuses the shared connection.cmd and reader fields on cnt, so each reader is closed
' before the next command runs.
Imports CrystalDecisions.Windows.Forms
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Security.Cryptography
Imports System.Windows.Forms

Imports WebCam_Capture
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class purwhosalepos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grid columns are read by fixed position: 0 product, 1 batch, 2 MRP, 3 purchase rate, 4 paid
    ''' quantity, 14 free quantity, 8 amount, 12 line net amount. Reordering the grid columns
    ''' silently changes what is stored.
    ''' </summary>
    Public Sub salebillupdateset()

        ' OLE DB placeholders are positional, so the AddWithValue calls below must follow the
        ' order of the question marks. The entry number fills both the set value and the where
        ' key, so this statement never changes the entry number. The drname column is always set
        ' to '0'.
        connection.cmd = New OleDb.OleDbCommand("update purchaseentry set entryno=?,invno=?,invseries=?,invdate=?,invtime=?,accountname=?,address1=?,address2=?,mobileno=?,drname='" & 0 & "',totalamt=?,totaldis=?,totaltax=?,adjamt=?,frieghtamt=?,cashdisper=?,cashdisamt=?,roundedamt=?,netamt=?,receiveamt=?, invmode=? where entryno=?", cnt)
        With connection.cmd.Parameters
            .AddWithValue("?", txtentryno.Text)
            .AddWithValue("?", txtinvnopur.Text)
            .AddWithValue("?", txtseries.Text)
            ' The date is stored as the picker's displayed text, so the stored form follows the
            ' picker's format setting.
            .AddWithValue("?", DateTimePicker3entry.Text)
            .AddWithValue("?", txttime.Text)
            .AddWithValue("?", txtname.Text)
            .AddWithValue("?", txtaddress1.Text)
            .AddWithValue("?", txtaddress2.Text)
            .AddWithValue("?", txtmobileno.Text)
            .AddWithValue("?", txtamountfooter.Text)
            .AddWithValue("?", txtdisfooter.Text)
            .AddWithValue("?", txttaxamtfooter.Text)
            .AddWithValue("?", txtaddless.Text)
            ' Val turns blank or non-numeric text into 0 for freight and cash discount. The totals
            ' around it are passed as raw text and rely on the provider to convert them.
            .AddWithValue("?", Val(txtfrieghtamt.Text))
            .AddWithValue("?", Val(txtdisperfoot.Text))
            .AddWithValue("?", Val(txtdisperamtfoot.Text))
            .AddWithValue("?", txtrounded.Text)
            .AddWithValue("?", txtnetamt.Text)
            ' The amount received is cash plus online. For example, 500 cash and 250 online store
            ' 750.
            .AddWithValue("?", Val(txtcash.Text) + Val(txtonline.Text))
            .AddWithValue("?", cmbbilltype.Text)
            .AddWithValue("?", txtentryno.Text)
        End With
        cmd.ExecuteNonQuery()


        For a As Integer = 0 To DataGridView1sale.Rows.Count - 1
            ' Cell 22 is part of the key, so two grid lines with the same product and batch still
            ' map to separate detail rows.
            connection.cmd = New OleDb.OleDbCommand("select * from purchaseentrydetail where entryno=? and productname=? and batchno=? and ascno=?", cnt)
            With connection.cmd.Parameters
                .AddWithValue("?", txtentryno.Text)
                .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(0).Value))
                .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(1).Value))
                .AddWithValue("?", DataGridView1sale.Rows(a).Cells(22).Value)
            End With
            reader = cmd.ExecuteReader
            ' The reader is only used to test whether a match exists. It is closed before the
            ' update or insert so the connection is free for the next command.
            If reader.HasRows Then
                reader.Close()
                ' The bill date and account name are copied from the header into every line, so
                ' the detail rows follow any header edits.
                connection.cmd = New OleDb.OleDbCommand("update purchaseentrydetail set productname=?,batchno=?,mrprate=?,purrate=?,saleqty=?,salefree=?,disper1=?,disamt1=?,amount=?,totaldis=?,onamt=?,gstper=?,gstamt=?,netrate=?,netamt=?,invdate=?,accountname=?,seriesname=?,salerate=?,traderate=?,totalloose=?,godownbranch=? where entryno=? and productname=? and batchno=? and ascno=?", cnt)
                With connection.cmd.Parameters
                    .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(0).Value))
                    .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(1).Value))
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(2).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(3).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(4).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(14).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(5).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(6).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(8).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(9).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(10).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(7).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(11).Value)
                    ' Net rate is line net amount divided by paid quantity. For example, 1180 over
                    ' 10 gives 118. A zero or blank quantity stores 0 as the net rate.
                    .AddWithValue("?", If(Val(DataGridView1sale.Rows(a).Cells(4).Value) = 0, 0, Val(DataGridView1sale.Rows(a).Cells(12).Value) / Val(DataGridView1sale.Rows(a).Cells(4).Value)))
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(12).Value)
                    .AddWithValue("?", DateTimePicker3entry.Text)
                    .AddWithValue("?", txtname.Text)
                    .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(17).Value))
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(18).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(19).Value)
                    ' The total loose quantity is paid plus free. For example, 10 paid and 2 free
                    ' give 12.
                    .AddWithValue("?", Val(DataGridView1sale.Rows(a).Cells(4).Value) + Val(DataGridView1sale.Rows(a).Cells(14).Value))
                    .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(21).Value))
                    .AddWithValue("?", txtentryno.Text)
                    .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(0).Value))
                    .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(1).Value))
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(22).Value)
                End With
                connection.cmd.ExecuteNonQuery()
            Else
                reader.Close()
                ' The insert has no column list, so values must follow the table's column order.
                ' The literal zeros and '0' fill columns the form does not supply, and 'PUR' marks
                ' the row as a purchase. The SQL has 25 placeholders, which match the 25
                ' parameters below.
                connection.cmd = New OleDb.OleDbCommand("insert into purchaseentrydetail values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?," & 0 & "," & 0 & "," & 0 & "," & 0 & ",?,?,?,?," & 0 & ",?," & 0 & ",?,'" & 0 & "'," & 0 & ",?,'PUR',?)", cnt)
                With connection.cmd.Parameters
                    ' The line's serial number is its grid position plus one, so the first grid
                    ' row gets 1.
                    .AddWithValue("?", a + 1)
                    .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(0).Value))
                    .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(1).Value))
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(2).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(3).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(4).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(14).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(5).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(6).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(8).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(9).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(10).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(7).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(11).Value)
                    .AddWithValue("?", DateTimePicker3entry.Text)
                    ' Here the net rate comes before the net amount, unlike in the update, because
                    ' this follows the table's column order.
                    .AddWithValue("?", If(Val(DataGridView1sale.Rows(a).Cells(4).Value) = 0, 0, Val(DataGridView1sale.Rows(a).Cells(12).Value) / Val(DataGridView1sale.Rows(a).Cells(4).Value)))
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(12).Value)
                    ' The entry number is placed here by column order, not as a lookup key.
                    .AddWithValue("?", txtentryno.Text)
                    .AddWithValue("?", DateTimePicker3entry.Text)
                    .AddWithValue("?", txtname.Text)
                    .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(17).Value))
                    .AddWithValue("?", Val(DataGridView1sale.Rows(a).Cells(4).Value) + Val(DataGridView1sale.Rows(a).Cells(14).Value))
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(18).Value)
                    .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(19).Value))
                    ' Cell 20 goes to the last placeholder, after the fixed 'PUR' value.
                    .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(20).Value))
                End With
                connection.cmd.ExecuteNonQuery()
            End If
            ' Both branches have already closed the reader, so this call has no further effect.
            reader.Close()
        Next

        ' This second pass keys only on product and batch. Two bill lines for the same batch each
        ' add their own quantity to the one stock row.
        For a As Integer = 0 To DataGridView1sale.Rows.Count - 1

            ' Each stock lookup runs only after the detail pass for the whole grid has finished.
            connection.cmd = New OleDb.OleDbCommand("select * from stockentry where productname=? and batchno=?", cnt)
            With connection.cmd.Parameters
                .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(0).Value))
                .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(1).Value))
            End With
            reader = cmd.ExecuteReader
            If reader.HasRows Then
                reader.Close()
                ' totalstock is incremented rather than overwritten, so every run of this method
                ' adds the grid's paid plus free quantity once more. The other priced columns are
                ' replaced with the grid's current values, and batchmfgname is set to '0'.
                connection.cmd = New OleDb.OleDbCommand("update stockentry set productname=?,batchno=?,mrprate=?,salerate=?,traderate=?,purrate=?,disper=?,batchmfgname='" & 0 & "',totalstock=totalstock+?,stockvalue=?,netpurrate=? where productname=? and batchno=?", cnt)
                With connection.cmd.Parameters
                    .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(0).Value))
                    .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(1).Value))
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(2).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(18).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(19).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(3).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(5).Value)
                    .AddWithValue("?", Val(DataGridView1sale.Rows(a).Cells(4).Value) + Val(DataGridView1sale.Rows(a).Cells(14).Value))
                    ' The stock value is taken from the line amount in cell 8, not computed from
                    ' quantity.
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(8).Value)
                    ' The net purchase rate uses the same per-unit formula as the detail rows. A
                    ' zero paid quantity stores 0.
                    .AddWithValue("?", If(Val(DataGridView1sale.Rows(a).Cells(4).Value) = 0, 0, Val(DataGridView1sale.Rows(a).Cells(12).Value) / Val(DataGridView1sale.Rows(a).Cells(4).Value)))
                    .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(0).Value))
                    .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(1).Value))
                End With
                connection.cmd.ExecuteNonQuery()
            Else
                reader.Close()
                ' Like the detail insert, this relies on the stockentry column order. The literal
                ' zeros fill unsupplied columns, and the 14 placeholders match the 14 parameters
                ' below.
                connection.cmd = New OleDb.OleDbCommand("insert into stockentry values(?," & 0 & ",?,?," & 0 & "," & 0 & ",?,?,?,?,'" & 0 & "',?,'" & 0 & "',?,?,?,?,?,?)", cnt)
                With connection.cmd.Parameters
                    .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(0).Value))
                    .AddWithValue("?", Convert.ToString(DataGridView1sale.Rows(a).Cells(1).Value))
                    ' The bill date is stored in the new stock row as the picker's text.
                    .AddWithValue("?", DateTimePicker3entry.Text)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(2).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(18).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(19).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(3).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(5).Value)
                    ' A new stock row starts with this line's paid plus free quantity as its total
                    ' stock.
                    .AddWithValue("?", Val(DataGridView1sale.Rows(a).Cells(4).Value) + Val(DataGridView1sale.Rows(a).Cells(14).Value))
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(8).Value)
                    ' Both operands are strings, so + joins them. For example, entry 12 and
                    ' invoice 345 give "12345".
                    .AddWithValue("?", txtentryno.Text + txtinvnopur.Text)
                    .AddWithValue("?", If(Val(DataGridView1sale.Rows(a).Cells(4).Value) = 0, 0, Val(DataGridView1sale.Rows(a).Cells(12).Value) / Val(DataGridView1sale.Rows(a).Cells(4).Value)))
                    ' The purchase rate from cell 3 fills both of the last two columns.
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(3).Value)
                    .AddWithValue("?", DataGridView1sale.Rows(a).Cells(3).Value)
                End With
                connection.cmd.ExecuteNonQuery()
            End If
            reader.Close()
        Next

    End Sub

End Class
