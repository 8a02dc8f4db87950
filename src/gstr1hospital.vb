' Lets a user reopen a transaction listed in the report grid for editing, and fill the report's
' date range from a month code. Pressing Enter on a grid row reads the transaction type from cell
' 13 and the entry number from cell 12. It then copies the header row and detail rows from the
' database into either the sale entry form or the credit note entry form, and switches that form
' to update mode. Both loads use the shared connection cnt and the shared cmd and reader fields,
' and they close the reader before leaving. Enter in the second month combo sets the from/to
' pickers to the chosen month of the current year.
Imports System.Data.OleDb
Partial Public Class gstr1hospital
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Read as a yes/no flag: only "Y" or "y" lets the month code in cmbmonthname2 change the
    ''' pickers.
    ''' </summary>
    Friend WithEvents cmbmonthname1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Holds a three-letter upper-case month code, JAN through DEC.
    ''' </summary>
    Friend WithEvents cmbmonthname2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Escape goes back to the criteria; Enter dispatches on cell 13, where RETURN or SALE-R opens
    ''' the sale form and CN opens the credit note form. Any other value does nothing.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' GroupBox1 is shown again and focus goes to the first month combo, so a new range can
            ' be chosen.
            GroupBox1.Show()
            cmbmonthname1.Select()
        ElseIf e.KeyCode = Keys.Enter Then
            ' The sale form is shown before the Try, so if loading fails it stays open with only
            ' the fields filled before the exception.
            If DataGridView1registrationrpt.CurrentRow.Cells(13).Value = "RETURN" Or DataGridView1registrationrpt.CurrentRow.Cells(13).Value = "SALE-R" Then
                AddOwnedForm(saleentry)
                saleentry.Show()
                Try
                    Dim ds3 As New DataSet
                    ' Val turns cell 12 into a number, so only digits reach the SQL; a blank or
                    ' non-numeric cell gives 0, and the query asks for entryno=0.
                    Dim sql3 As String = "select * from saleentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(12).Value) & ""
                    Dim da3 As New OleDb.OleDbDataAdapter(sql3, cnt)
                    Dim bul3 As New OleDb.OleDbCommandBuilder(da3)
                    da3.Fill(ds3, "registration")
                    ' Entry number and invoice number are taken from the first two columns of the
                    ' header row.
                    saleentry.txtentryno.Text = ds3.Tables(0).Rows(0).Item(0)
                    saleentry.txtinvno.Text = ds3.Tables(0).Rows(0).Item(1)
                    ' The mapping is by column position in select *, so item 2 goes to series, 3
                    ' to the date, and so on through item 21 into ComboBox1. A change in the
                    ' table's column order shifts every field.
                    saleentry.txtseries.Text = ds3.Tables(0).Rows(0).Item(2)
                    saleentry.DATETIMEPIKERreg.Text = ds3.Tables(0).Rows(0).Item(3)
                    saleentry.txttime.Text = ds3.Tables(0).Rows(0).Item(4)
                    saleentry.txtname.Text = ds3.Tables(0).Rows(0).Item(5)
                    saleentry.txtaddress1.Text = ds3.Tables(0).Rows(0).Item(6)
                    saleentry.txtaddress2.Text = ds3.Tables(0).Rows(0).Item(7)
                    saleentry.txtmobno.Text = ds3.Tables(0).Rows(0).Item(8)
                    saleentry.cmbrefby.Text = ds3.Tables(0).Rows(0).Item(9)
                    saleentry.txtnotes.Text = ds3.Tables(0).Rows(0).Item(10)
                    saleentry.txtamt.Text = ds3.Tables(0).Rows(0).Item(11)
                    saleentry.txtdis.Text = ds3.Tables(0).Rows(0).Item(12)
                    saleentry.txttax.Text = ds3.Tables(0).Rows(0).Item(13)
                    saleentry.txtadj.Text = ds3.Tables(0).Rows(0).Item(14)
                    saleentry.txtfrieghtamt.Text = ds3.Tables(0).Rows(0).Item(15)
                    saleentry.txtcashdisper.Text = ds3.Tables(0).Rows(0).Item(16)
                    saleentry.txtcashdisamt.Text = ds3.Tables(0).Rows(0).Item(17)
                    saleentry.txtrounded.Text = ds3.Tables(0).Rows(0).Item(18)
                    saleentry.txtnetamt.Text = ds3.Tables(0).Rows(0).Item(19)
                    saleentry.txtreceiveamt.Text = ds3.Tables(0).Rows(0).Item(20)
                    saleentry.ComboBox1.Text = ds3.Tables(0).Rows(0).Item(21)
                    ' Cleared first so detail lines of a previously opened entry don't stay in the
                    ' grid.
                    saleentry.DataGridView1itemsale.Rows.Clear()
                    cmd = New OleDb.OleDbCommand("select * from saleentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(12).Value) & "", cnt)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        ' Values go into the grid out of table order: items 1–8, then 12, 9, 14,
                        ' 26, 10, 11, 13, 16, 15, 17–20, two literal zeros, item 0, 25, 27, 28, 29
                        ' and 24. That is 29 values, so the grid must have at least 29 columns in
                        ' this order.
                        saleentry.DataGridView1itemsale.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), 0, 0, reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(29), reader.Item(24))
                    Loop
                    ' Closed here and again in the Catch, so the shared reader field is never left
                    ' open for the next command on cnt.
                    reader.Close()
                    ' Hiding Button1 and showing Button2 puts the sale form into update mode for
                    ' the loaded entry.
                    saleentry.Button1.Hide()
                    saleentry.Button2.Show()
                    saleentry.Label17.Text = "Update"
                Catch ex As Exception
                    ' Covers a failure partway through the Read loop, when the reader is still
                    ' open.
                    If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                    MsgBox(ex.Message)
                End Try
            End If
            ' A separate If rather than ElseIf, but since the type cannot be both CN and
            ' RETURN/SALE-R, at most one branch runs.
            If DataGridView1registrationrpt.CurrentRow.Cells(13).Value = "CN" Then
                Try
                    Dim ds4 As New DataSet
                    Dim sql4 As String = "select * from creditnoteentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(12).Value) & ""
                    Dim da4 As New OleDb.OleDbDataAdapter(sql4, cnt)
                    Dim bul4 As New OleDb.OleDbCommandBuilder(da4)
                    da4.Fill(ds4, "creditnoteentry")

                    ' Header reading starts at item 2; the entry and invoice number fields are set
                    ' later from grid cell 12 instead of from items 0 and 1.
                    creditnoteentry.txtseriesinvnomanual.Text = ds4.Tables(0).Rows(0).Item(2)
                    creditnoteentry.DATETIMEPIKERreg.Text = ds4.Tables(0).Rows(0).Item(3)
                    creditnoteentry.txttime.Text = ds4.Tables(0).Rows(0).Item(4)
                    creditnoteentry.txtname.Text = ds4.Tables(0).Rows(0).Item(5)
                    creditnoteentry.txtaddress1.Text = ds4.Tables(0).Rows(0).Item(6)
                    creditnoteentry.txtaddress2.Text = ds4.Tables(0).Rows(0).Item(7)
                    creditnoteentry.txtmobno.Text = ds4.Tables(0).Rows(0).Item(8)
                    creditnoteentry.cmbrefby.Text = ds4.Tables(0).Rows(0).Item(9)
                    creditnoteentry.txtnotes.Text = ds4.Tables(0).Rows(0).Item(10)
                    creditnoteentry.txtamt.Text = ds4.Tables(0).Rows(0).Item(11)
                    creditnoteentry.txtdis.Text = ds4.Tables(0).Rows(0).Item(12)
                    creditnoteentry.txttax.Text = ds4.Tables(0).Rows(0).Item(13)
                    creditnoteentry.txtadj.Text = ds4.Tables(0).Rows(0).Item(14)
                    creditnoteentry.txtfrieghtamt.Text = ds4.Tables(0).Rows(0).Item(15)
                    creditnoteentry.txtcashdisper.Text = ds4.Tables(0).Rows(0).Item(16)
                    creditnoteentry.txtcashdisamt.Text = ds4.Tables(0).Rows(0).Item(17)
                    creditnoteentry.txtrounded.Text = ds4.Tables(0).Rows(0).Item(18)
                    creditnoteentry.txtnetamt.Text = ds4.Tables(0).Rows(0).Item(19)
                    creditnoteentry.txtreceiveamt.Text = ds4.Tables(0).Rows(0).Item(20)
                    creditnoteentry.ComboBox1.Text = ds4.Tables(0).Rows(0).Item(21)
                    creditnoteentry.DataGridView1itemsale.Rows.Clear()
                    cmd = New OleDb.OleDbCommand("select * from creditnotedetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(12).Value) & "", cnt)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        ' Same 29-value column order as the sale detail load, so both grids must
                        ' share one layout.
                        creditnoteentry.DataGridView1itemsale.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), 0, 0, reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(29), reader.Item(24))
                    Loop
                    reader.Close()
                    ' Unlike the sale branch, the form is owned and shown only after all data
                    ' loaded, so a failed load never shows it.
                    AddOwnedForm(creditnoteentry)
                    creditnoteentry.Show()
                    creditnoteentry.Button1save.Hide()
                    creditnoteentry.Button2update.Show()
                    creditnoteentry.Label17.Text = "Update"

                    ' These three fields get the raw cell value, not the Val result used in the
                    ' queries.
                    creditnoteentry.txtinvnoauoto.Text = DataGridView1registrationrpt.CurrentRow.Cells(12).Value
                    creditnoteentry.txtentryno.Text = DataGridView1registrationrpt.CurrentRow.Cells(12).Value
                    creditnoteentry.txtinvnosearch.Text = DataGridView1registrationrpt.CurrentRow.Cells(12).Value
                Catch ex As Exception
                    If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub

    Private Sub ComboBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbmonthname2.GotFocus
    End Sub

    ''' <summary>
    ''' Enter always moves focus to the from picker; the pickers change only when the flag combo
    ''' says Y and the month code is one of the twelve listed.
    ''' </summary>
    Private Sub ComboBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbmonthname2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' With VB's default binary comparison, text tests are case-sensitive, so both cases of
            ' Y are tested explicitly. The month codes must be upper case, and "jan" matches
            ' nothing.
            If cmbmonthname1.Text = "Y" Or cmbmonthname1.Text = "y" Then
                If cmbmonthname2.Text = "JAN" Then
                    ' The strings are day/month/year with the current four-digit year appended,
                    ' for example 01/01/ and 31/01/ plus the year for JAN. The picker parses them
                    ' with the current culture, so a month-first culture reads them differently.
                    DateTimePicker1from.Text = "01/01/" & Now.ToString("yyyy")
                    DateTimePicker1to.Text = "31/01/" & Now.ToString("yyyy")
                ElseIf cmbmonthname2.Text = "FEB" Then
                    DateTimePicker1from.Text = "01/02/" & Now.ToString("yyyy")
                    ' February's last day comes from DaysInMonth for the current year: 29 in a
                    ' leap year, 28 otherwise. The other months use fixed lengths.
                    DateTimePicker1to.Text = Date.DaysInMonth(Now.Year, 2) & "/02/" & Now.ToString("yyyy")
                ElseIf cmbmonthname2.Text = "MAR" Then
                    DateTimePicker1from.Text = "01/03/" & Now.ToString("yyyy")
                    DateTimePicker1to.Text = "31/03/" & Now.ToString("yyyy")
                ElseIf cmbmonthname2.Text = "APR" Then
                    DateTimePicker1from.Text = "01/04/" & Now.ToString("yyyy")
                    DateTimePicker1to.Text = "30/04/" & Now.ToString("yyyy")
                ElseIf cmbmonthname2.Text = "MAY" Then
                    DateTimePicker1from.Text = "01/05/" & Now.ToString("yyyy")
                    DateTimePicker1to.Text = "31/05/" & Now.ToString("yyyy")
                ElseIf cmbmonthname2.Text = "JUN" Then
                    DateTimePicker1from.Text = "01/06/" & Now.ToString("yyyy")
                    DateTimePicker1to.Text = "30/06/" & Now.ToString("yyyy")
                ElseIf cmbmonthname2.Text = "JUL" Then
                    DateTimePicker1from.Text = "01/07/" & Now.ToString("yyyy")
                    DateTimePicker1to.Text = "31/07/" & Now.ToString("yyyy")
                ElseIf cmbmonthname2.Text = "AUG" Then
                    DateTimePicker1from.Text = "01/08/" & Now.ToString("yyyy")
                    DateTimePicker1to.Text = "31/08/" & Now.ToString("yyyy")
                ElseIf cmbmonthname2.Text = "SEP" Then
                    DateTimePicker1from.Text = "01/09/" & Now.ToString("yyyy")
                    DateTimePicker1to.Text = "30/09/" & Now.ToString("yyyy")
                ElseIf cmbmonthname2.Text = "OCT" Then
                    DateTimePicker1from.Text = "01/10/" & Now.ToString("yyyy")
                    DateTimePicker1to.Text = "31/10/" & Now.ToString("yyyy")
                ElseIf cmbmonthname2.Text = "NOV" Then
                    DateTimePicker1from.Text = "01/11/" & Now.ToString("yyyy")
                    DateTimePicker1to.Text = "30/11/" & Now.ToString("yyyy")
                ElseIf cmbmonthname2.Text = "DEC" Then
                    DateTimePicker1from.Text = "01/12/" & Now.ToString("yyyy")
                    DateTimePicker1to.Text = "31/12/" & Now.ToString("yyyy")
                End If
            End If
            ' Reached even when no picker was changed.
            DateTimePicker1from.Select()
        End If
    End Sub

End Class
