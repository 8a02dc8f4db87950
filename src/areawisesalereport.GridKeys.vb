' Handles keys on the report grid. F3 reveals GroupBox4, Escape goes back to the date-range panel,
' and Enter opens the selected row's document in its entry form. For Enter, cell 9 of the current
' row picks one of three document types and cell 8 gives the entry number. The matching header row
' is loaded through a DataSet and copied field by field onto the target form. The detail lines are
' then read with the shared cmd and reader into that form's item grid. Each branch ends by
' switching the target form into update mode.
Imports System.Data.OleDb
Partial Public Class areawisesalereport
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label

    ''' <summary>
    ''' The F3, Escape and Enter tests are separate If blocks, but a KeyCode holds one key, so at
    ''' most one of them runs per press.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.F3 Then
            GroupBox4.Show()

        End If
        ' Escape hides both result group boxes and the grid, shows GroupBox1 and puts focus on the
        ' from-date picker, so a new range can be entered at once.
        If e.KeyCode = Keys.Escape Then

            GroupBox2.Hide()
            GroupBox3.Hide()
            DataGridView1registrationrpt.Hide()
            GroupBox1.Show()
            DateTimePicker1from.Select()

        End If
        ' The CurrentRow check stops Enter from failing on an empty grid or one with no selected
        ' row.
        If e.KeyCode = Keys.Enter AndAlso DataGridView1registrationrpt.CurrentRow IsNot Nothing Then


            ' Cell 9 holds the document type. Only the codes SALE-R, EST-SALE and CN open a form,
            ' and a row with any other code does nothing on Enter. One cell value can equal at
            ' most one of these strings, so at most one branch runs.
            If DataGridView1registrationrpt.CurrentRow.Cells(9).Value = "SALE-R" Then
                ' The entry form becomes owned by this report and is shown before the query runs.
                ' If loading fails it stays visible, with whatever fields were filled up to that
                ' point.
                AddOwnedForm(saleentry)

                saleentry.Show()


                Try
                    Dim ds As New DataSet
                    ' Val turns cell 8 into a number for the query. For example, "125" gives 125
                    ' and "15A" gives 15, while text that does not start with a digit gives 0,
                    ' which gives entryno=0.
                    Dim sqlstring As String = "select * from saleentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & ""
                    Dim Da As New OleDbDataAdapter(sqlstring, cnt)
                    Dim Cb As New OleDbCommandBuilder(Da)
                    ' Fill opens cnt itself when it is closed and puts it back as it was. The
                    ' ExecuteReader call further down does not do this, so cnt must already be
                    ' open by then.
                    Da.Fill(ds, "registration")

                    ' The header fields are copied by column position, so the table's column order
                    ' must match this mapping. Column 0 fills the entry box and column 1 the
                    ' invoice box. If no header row matches, Rows(0) throws and the
                    ' message box shows the error, leaving the form open but only partly filled.
                    saleentry.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
                    saleentry.txtinvno.Text = ds.Tables(0).Rows(0).Item(1)
                    saleentry.txtseries.Text = ds.Tables(0).Rows(0).Item(2)
                    saleentry.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(3)
                    saleentry.txttime.Text = ds.Tables(0).Rows(0).Item(4)
                    saleentry.txtname.Text = ds.Tables(0).Rows(0).Item(5)
                    saleentry.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
                    saleentry.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
                    saleentry.txtmobno.Text = ds.Tables(0).Rows(0).Item(8)
                    saleentry.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
                    saleentry.txtnotes.Text = ds.Tables(0).Rows(0).Item(10)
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

                    saleentry.ComboBox1.Text = ds.Tables(0).Rows(0).Item(21)

                    ' Clearing first stops the lines of a previously opened entry from staying
                    ' under the new one, since the same form instance is reused.
                    saleentry.DataGridView1itemsale.Rows.Clear()
                    cmd = New OleDbCommand("select * from saleentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & "", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' The 29 values are given in the item grid's column order, so the detail
                        ' table's columns are picked out of sequence. For example, grid position 9
                        ' takes reader(12) and position 10 takes reader(9), and the two literal
                        ' zeros fill positions 22 and 23. The target grid must have at least 29
                        ' columns, or Add throws.
                        saleentry.DataGridView1itemsale.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), 0, 0, reader(0), reader(25), reader(27), reader(28), reader(29), reader(24))

                    End While

                    ' The reader is closed once the loop ends, so the next lookup on cnt does not
                    ' start while it is still open.
                    reader.Close()

                    ' The first button is hidden, the second is shown and the caption reads
                    ' Update, so the form acts on the loaded entry rather than a new one.
                    saleentry.Button1.Hide()
                    saleentry.Button2.Show()
                    saleentry.Label17.Text = "Update"

                Catch ex As Exception
                    ' If the failure came after ExecuteReader, for example a bad column index
                    ' inside the loop, the shared reader is closed here before the message is
                    ' shown.
                    If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                    MsgBox(ex.Message)
                End Try
            End If
            ' The estimate branch follows the same steps as the sale branch but reads saleentryest
            ' and saleentrydetailest. Column 21 goes into cmbinvmode.
            If DataGridView1registrationrpt.CurrentRow.Cells(9).Value = "EST-SALE" Then
                AddOwnedForm(saleentryretailest)

                saleentryretailest.Show()


                Try
                    Dim ds As New DataSet
                    Dim sqlstring As String = "select * from saleentryest where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & ""
                    Dim Da As New OleDbDataAdapter(sqlstring, cnt)
                    Dim Cb As New OleDbCommandBuilder(Da)
                    Da.Fill(ds, "saleentryest")

                    ' As in the sale branch, each header value is placed by its position in the
                    ' estimate table.
                    saleentryretailest.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
                    saleentryretailest.txtinvno.Text = ds.Tables(0).Rows(0).Item(0)
                    saleentryretailest.txtseries.Text = ds.Tables(0).Rows(0).Item(2)
                    saleentryretailest.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(3)
                    saleentryretailest.txttime.Text = ds.Tables(0).Rows(0).Item(4)
                    saleentryretailest.txtname.Text = ds.Tables(0).Rows(0).Item(5)
                    saleentryretailest.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
                    saleentryretailest.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
                    saleentryretailest.txtmobno.Text = ds.Tables(0).Rows(0).Item(8)
                    saleentryretailest.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
                    saleentryretailest.txtnotes.Text = ds.Tables(0).Rows(0).Item(10)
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

                    ' Clearing first stops lines from an earlier estimate from staying in the
                    ' grid.
                    saleentryretailest.DataGridView1.Rows.Clear()
                    cmd = New OleDbCommand("select * from saleentrydetailest where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & "", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' Same column mapping as the sale branch, so saleentrydetailest must hold
                        ' at least 30 columns for reader(29).
                        saleentryretailest.DataGridView1.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), 0, 0, reader(0), reader(25), reader(27), reader(28), reader(29), reader(24))

                    End While

                    reader.Close()

                    ' The estimate form is switched into update mode in the same way as the sale
                    ' form.
                    saleentryretailest.Button1.Hide()
                    saleentryretailest.Button2.Show()
                    saleentryretailest.Label17.Text = "Update"

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            ' The credit-note branch reads creditnoteentry and creditnotedetail into the
            ' credit-note form. Its header fields go into controls named for auto and manual
            ' invoice numbers.
            If DataGridView1registrationrpt.CurrentRow.Cells(9).Value = "CN" Then
                AddOwnedForm(creditnoteentry)

                creditnoteentry.Show()


                Try
                    Dim ds As New DataSet
                    Dim sqlstring As String = "select * from creditnoteentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & ""
                    Dim Da As New OleDbDataAdapter(sqlstring, cnt)
                    Dim Cb As New OleDbCommandBuilder(Da)
                    Da.Fill(ds, "creditnoteentry")

                    creditnoteentry.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
                    creditnoteentry.txtinvnoauoto.Text = ds.Tables(0).Rows(0).Item(0)
                    creditnoteentry.txtseriesinvnomanual.Text = ds.Tables(0).Rows(0).Item(2)
                    creditnoteentry.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(3)
                    creditnoteentry.txttime.Text = ds.Tables(0).Rows(0).Item(4)
                    creditnoteentry.txtname.Text = ds.Tables(0).Rows(0).Item(5)
                    creditnoteentry.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
                    creditnoteentry.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
                    creditnoteentry.txtmobno.Text = ds.Tables(0).Rows(0).Item(8)
                    creditnoteentry.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
                    creditnoteentry.txtnotes.Text = ds.Tables(0).Rows(0).Item(10)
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

                    ' Clearing first stops lines from an earlier credit note from staying in the
                    ' grid.
                    creditnoteentry.DataGridView1itemsale.Rows.Clear()
                    cmd = New OleDbCommand("select * from creditnotedetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & "", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' The mapping matches the other two branches except the last value, which
                        ' comes from reader(31) instead of reader(24). So creditnotedetail needs
                        ' at least 32 columns.
                        creditnoteentry.DataGridView1itemsale.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), 0, 0, reader(0), reader(25), reader(27), reader(28), reader(29), reader(31))

                    End While

                    reader.Close()

                    ' The credit-note form uses separate save and update buttons; hiding save and
                    ' showing update puts it into update mode for the loaded note.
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
    Private Sub DateTimePicker1to_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Enter is turned into Tab, which moves focus to the next control in tab order instead of
        ' leaving it on the to-date picker.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub

    Private Sub DateTimePicker1to_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
