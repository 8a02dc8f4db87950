' Serves as the keyboard front end of the sales report form. Keys pressed on the report grid
' either reopen the criteria panel or open the selected voucher for editing. For Enter, the
' voucher type in column 9 of the current row picks one of three entry forms, and the entry number
' in column 8 keys both a header query and a detail query against the connection cnt. The header
' row fills the target form's text boxes by column position and the detail rows refill its item
' grid. The form is then switched into update mode, and the cmd and reader variables are reused by
' each branch, which closes its reader after the read loop.
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Data
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class salereport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Control fields of this report form; WithEvents lets handlers attach to them through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label

    ''' <summary>
    ''' The three key tests are independent Ifs, so only the one matching the pressed key acts.
    ''' Enter acts only when a row is current, because every Enter branch reads cells of CurrentRow.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        ' F3 only reveals GroupBox4 and leaves the report grid visible.
        If e.KeyCode = Keys.F3 Then
            GroupBox4.Show()
        End If

        ' Escape returns to the search criteria. GroupBox2, GroupBox3 and both result grids are
        ' hidden, GroupBox1 is shown, and focus goes to the from date so a new range can be typed
        ' at once.
        If e.KeyCode = Keys.Escape Then
            GroupBox2.Hide()
            GroupBox3.Hide()
            DataGridView1registrationrpt.Hide()
            GroupBox1.Show()
            datagrideview1itemname.Hide()
            DateTimePicker1from.Select()
        End If

        If e.KeyCode = Keys.Enter AndAlso DataGridView1registrationrpt.CurrentRow IsNot Nothing Then
            ' Column 9 holds the voucher type, and the three type strings are distinct, so at most
            ' one branch runs per key press. Column 8 holds the entry number used for both the
            ' header and the detail table.
            If DataGridView1registrationrpt.CurrentRow.Cells(9).Value = "SALE-R" Then
                ' Owning the entry form keeps it above this report and minimizes or closes it
                ' together with the report. The form is shown before the Try, so if loading fails
                ' it stays open with whatever fields were filled before the error.
                AddOwnedForm(saleentry)
                saleentry.Show()              ''UPDATE SALE ENTRY
                Try
                    Dim ds As New DataSet
                    ' Val parses the leading numeric part of the cell, so "15" gives 15, "15A"
                    ' gives 15, and a non-numeric or empty cell gives 0. The number is joined
                    ' unquoted into the filter.
                    Dim sql As String = "select * from saleentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & ""
                    Dim con As New OleDb.OleDbDataAdapter(sql, cnt)
                    Dim cb As New OleDb.OleDbCommandBuilder(con)
                    ' Fill opens cnt itself if it is closed and closes it again afterwards; the
                    ' later ExecuteReader does not, so cnt must already be open for the detail
                    ' read to succeed.
                    con.Fill(ds, "saleentry")
                    ' Header fields are copied by column position, not by name: column 0 goes to
                    ' txtentryno, 1 to txtinvno, 2 to txtseries, and so on up to 21. If no header
                    ' row matches, Rows(0) throws and the catch reports it. A DBNull column also
                    ' fails the implicit conversion to text.
                    saleentry.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
                    saleentry.txtinvno.Text = ds.Tables(0).Rows(0).Item(1)
                    saleentry.txtseries.Text = ds.Tables(0).Rows(0).Item(2)
                    saleentry.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(3)
                    saleentry.txttime.Text = ds.Tables(0).Rows(0).Item(4)
                    saleentry.txtname.Text = ds.Tables(0).Rows(0).Item(5)                 'customer details
                    saleentry.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
                    saleentry.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
                    saleentry.txtmobno.Text = ds.Tables(0).Rows(0).Item(8)
                    saleentry.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)

                    saleentry.txtnotes.Text = ds.Tables(0).Rows(0).Item(10)                    '' amount details
                    saleentry.txtamt.Text = ds.Tables(0).Rows(0).Item(11)
                    saleentry.txtdis.Text = ds.Tables(0).Rows(0).Item(12)
                    saleentry.txttax.Text = ds.Tables(0).Rows(0).Item(13)
                    saleentry.txtadj.Text = ds.Tables(0).Rows(0).Item(14)
                    saleentry.txtfrieghtamt.Text = ds.Tables(0).Rows(0).Item(15)
                    saleentry.txtcashdisper.Text = ds.Tables(0).Rows(0).Item(16)
                    saleentry.txtcashdisamt.Text = ds.Tables(0).Rows(0).Item(17)
                    saleentry.txtrounded.Text = ds.Tables(0).Rows(0).Item(18)
                    saleentry.txtnetamt.Text = ds.Tables(0).Rows(0).Item(19)
                    saleentry.txtreceiveamt.Text = ds.Tables(0).Rows(0).Item(20)


                    ' Column 21 is the last header column read; any later columns are ignored.
                    saleentry.ComboBox1.Text = ds.Tables(0).Rows(0).Item(21)
                    '' end amount details

                    saleentry.DataGridView1itemsale.Rows.Clear()

                    '''' fetch item rows into the data grid view

                    cmd = New OleDbCommand("select * from saleentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & "", cnt)
                    ' Detail rows for the same entry number come through the shared reader. The
                    ' grid was cleared just before, so rows from a previously opened voucher do
                    ' not remain.
                    reader = cmd.ExecuteReader
                    While reader.Read = True
                        ' Grid columns are filled positionally and out of table order. Items 1 to
                        ' 8 come first, then 12, 9, 14, 26, 10, 11, 13, 16, 15 and 17 to 20, then
                        ' two literal zeros, then item 0 and items 25, 27, 28, 29 and 24. So the
                        ' grid's 22nd and 23rd columns always start at 0, and item 0 lands in the
                        ' 24th. Changing the table or the grid column order means updating this
                        ' list.
                        saleentry.DataGridView1itemsale.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), 0, 0, reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(29), reader.Item(24))
                    End While
                    ' Closing the reader frees the connection for the next command. While an OleDb
                    ' data reader is open, its connection cannot run another command.
                    reader.Close()
                    ''''''''end item data search

                    saleentry.Button1.Hide()
                    ' Hiding Button1 and showing Button2 on the entry form, together with the
                    ' "Update" caption, switches that form from new entry to editing the loaded
                    ' voucher.
                    saleentry.Button2.Show()

                    saleentry.Label17.Text = "Update"
                Catch ex As Exception
                    ' Any failure, such as a missing header row or a closed connection, is only
                    ' shown as a message, and the entry form stays open.
                    MsgBox(ex.Message)
                End Try


            End If

            ' Estimate vouchers follow the same steps against saleentryest and saleentrydetailest.
            ' Here header column 21 goes to the invoice-mode combo, and the items go into a grid
            ' named DataGridView1.
            If DataGridView1registrationrpt.CurrentRow.Cells(9).Value = "EST-SALE" Then
                AddOwnedForm(saleentryretailest)
                saleentryretailest.Show()
                Try
                    Dim ds As New DataSet
                    Dim sql As String = "select * from saleentryest where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & ""
                    Dim con As New OleDb.OleDbDataAdapter(sql, cnt)
                    Dim cb As New OleDb.OleDbCommandBuilder(con)
                    con.Fill(ds, "saleentryest")
                    saleentryretailest.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
                    saleentryretailest.txtinvno.Text = ds.Tables(0).Rows(0).Item(0)
                    saleentryretailest.txtseries.Text = ds.Tables(0).Rows(0).Item(2)
                    saleentryretailest.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(3)
                    saleentryretailest.txttime.Text = ds.Tables(0).Rows(0).Item(4)
                    saleentryretailest.txtname.Text = ds.Tables(0).Rows(0).Item(5)                 'customer details
                    saleentryretailest.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
                    saleentryretailest.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
                    saleentryretailest.txtmobno.Text = ds.Tables(0).Rows(0).Item(8)
                    saleentryretailest.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)

                    saleentryretailest.txtnotes.Text = ds.Tables(0).Rows(0).Item(10)                    '' amount details
                    saleentryretailest.txtamt.Text = ds.Tables(0).Rows(0).Item(11)
                    saleentryretailest.txtdis.Text = ds.Tables(0).Rows(0).Item(12)
                    saleentryretailest.txttax.Text = ds.Tables(0).Rows(0).Item(13)
                    saleentryretailest.txtadj.Text = ds.Tables(0).Rows(0).Item(14)
                    saleentryretailest.txtfrieghtamt.Text = ds.Tables(0).Rows(0).Item(15)
                    saleentryretailest.txtcashdisper.Text = ds.Tables(0).Rows(0).Item(16)
                    saleentryretailest.txtcashdisamt.Text = ds.Tables(0).Rows(0).Item(17)
                    saleentryretailest.txtrounded.Text = ds.Tables(0).Rows(0).Item(18)
                    saleentryretailest.txtnetamt.Text = ds.Tables(0).Rows(0).Item(19)
                    saleentryretailest.txtreceiveamt.Text = ds.Tables(0).Rows(0).Item(20)


                    saleentryretailest.cmbinvmode.Text = ds.Tables(0).Rows(0).Item(21)
                    '' end amount details

                    saleentryretailest.DataGridView1.Rows.Clear()

                    '''' fetch item rows into the data grid view

                    cmd = New OleDbCommand("select * from saleentrydetailest where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & "", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read = True
                        ' Same positional mapping as the sale branch, including the two zero
                        ' columns, with item 24 last.
                        saleentryretailest.DataGridView1.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), 0, 0, reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(29), reader.Item(24))
                    End While
                    reader.Close()
                    ''''''''end item data search

                    saleentryretailest.Button1.Hide()
                    saleentryretailest.Button2.Show()

                    saleentryretailest.Label17.Text = "Update"
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try


            End If

            ' Credit notes load from creditnoteentry and creditnotedetail. On this form the save
            ' and update buttons are Button1save and Button2update.
            If DataGridView1registrationrpt.CurrentRow.Cells(9).Value = "CN" Then
                AddOwnedForm(creditnoteentry)
                creditnoteentry.Show()
                Try
                    Dim ds As New DataSet
                    Dim sql As String = "select * from creditnoteentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & ""
                    Dim con As New OleDb.OleDbDataAdapter(sql, cnt)
                    Dim cb As New OleDb.OleDbCommandBuilder(con)
                    con.Fill(ds, "creditnoteentry")
                    creditnoteentry.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
                    creditnoteentry.txtinvnoauoto.Text = ds.Tables(0).Rows(0).Item(0)
                    creditnoteentry.txtseriesinvnomanual.Text = ds.Tables(0).Rows(0).Item(2)
                    creditnoteentry.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(3)
                    creditnoteentry.txttime.Text = ds.Tables(0).Rows(0).Item(4)
                    creditnoteentry.txtname.Text = ds.Tables(0).Rows(0).Item(5)                 'customer details
                    creditnoteentry.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
                    creditnoteentry.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
                    creditnoteentry.txtmobno.Text = ds.Tables(0).Rows(0).Item(8)
                    creditnoteentry.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)

                    creditnoteentry.txtnotes.Text = ds.Tables(0).Rows(0).Item(10)                    '' amount details
                    creditnoteentry.txtamt.Text = ds.Tables(0).Rows(0).Item(11)
                    creditnoteentry.txtdis.Text = ds.Tables(0).Rows(0).Item(12)
                    creditnoteentry.txttax.Text = ds.Tables(0).Rows(0).Item(13)
                    creditnoteentry.txtadj.Text = ds.Tables(0).Rows(0).Item(14)
                    creditnoteentry.txtfrieghtamt.Text = ds.Tables(0).Rows(0).Item(15)
                    creditnoteentry.txtcashdisper.Text = ds.Tables(0).Rows(0).Item(16)
                    creditnoteentry.txtcashdisamt.Text = ds.Tables(0).Rows(0).Item(17)
                    creditnoteentry.txtrounded.Text = ds.Tables(0).Rows(0).Item(18)
                    creditnoteentry.txtnetamt.Text = ds.Tables(0).Rows(0).Item(19)
                    creditnoteentry.txtreceiveamt.Text = ds.Tables(0).Rows(0).Item(20)


                    creditnoteentry.ComboBox1.Text = ds.Tables(0).Rows(0).Item(21)
                    '' end amount details

                    creditnoteentry.DataGridView1itemsale.Rows.Clear()

                    '''' fetch item rows into the data grid view

                    cmd = New OleDbCommand("select * from creditnotedetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & "", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read = True
                        ' Identical to the sale mapping except that the last grid column takes
                        ' detail item 31 instead of 24. The credit note detail table must
                        ' therefore have at least 32 columns, or Item(31) throws.
                        creditnoteentry.DataGridView1itemsale.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), 0, 0, reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(29), reader.Item(31))
                    End While
                    reader.Close()
                    ''''''''end item data search

                    creditnoteentry.Button1save.Hide()
                    creditnoteentry.Button2update.Show()

                    creditnoteentry.Label17.Text = "Update"
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try


            End If

        End If

    End Sub

    Private Sub DateTimePicker1from_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Enter in the to-date picker sends a Tab keystroke, so focus moves to the next control in tab
    ''' order. This lets the user step through the criteria with Enter alone.
    ''' </summary>
    Private Sub DateTimePicker1to_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub DateTimePicker1to_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


End Class
