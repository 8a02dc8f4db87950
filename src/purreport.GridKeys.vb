' Handles keyboard and button shortcuts on the purchase report grid, mainly opening the row under
' the cursor in its matching entry form for editing. On Enter, the type text in the current row's
' tenth cell picks one of three branches. Each branch reads the header record with an
' OleDbDataAdapter and the line items with an OleDbDataReader, both by the entry number in the
' ninth cell. All branches go through the connection cnt and the cmd and reader fields shared with
' the rest of the class. Each one fills the target form, shows it, and swaps its buttons into
' update mode.
Imports System.Data.OleDb
Partial Public Class purreport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A KeyDown carries one KeyCode, so at most one of these key tests matches per press.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.F4 Then
            GroupBox4.Show()
        End If
        If e.KeyCode = Keys.F3 Then
            ' As an owned form, purchaseentry stays in front of this report and is minimized or
            ' closed along with it. F3 shows the default instance in whatever state it was last
            ' left, without loading a record.
            Me.AddOwnedForm(purchaseentry)
            purchaseentry.Show()
        End If

        ' Escape hides both result panels and the grid, then brings back GroupBox1 with the
        ' from-date picker focused, so a new date range can be entered without reopening the
        ' report.
        If e.KeyCode = Keys.Escape Then
            GroupBox2.Hide()
            GroupBox3.Hide()
            DataGridView1registrationrpt.Hide()
            GroupBox1.Show()
            DateTimePicker1from.Select()
        End If
        If e.KeyCode = Keys.Enter Then
            ' Cells(9) holds the document type and Cells(8) its entry number. The type must match
            ' exactly, so a value such as "PUR " with a trailing space matches no branch and Enter
            ' does nothing.
            If DataGridView1registrationrpt.CurrentRow.Cells(9).Value = "PUR" Then
                Try
                    Dim dts As New DataSet
                    ' Val reads only leading digits: "125" gives 125, "12A" gives 12, and text
                    ' with no leading digits gives 0. The number is placed into the SQL without
                    ' quotes, so entryno is compared as a number.
                    Dim str As String = "select * from purchaseentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & ""
                    Dim adp As New OleDbDataAdapter(str, cnt)
                    Dim cmb As New OleDbCommandBuilder(adp)
                    ' Fill opens cnt if it is closed, closes it again only in that case, and loads
                    ' every matching row; only the first row is used below. If nothing matches,
                    ' Rows(0) throws and the Catch shows the message before this branch shows the
                    ' form.
                    adp.Fill(dts, "purchaseentry")

                    ' Header columns are read by position. Column 0 goes into both the entry
                    ' number and the auto invoice number, column 1 is skipped, and columns 2 to 21
                    ' fill the remaining fields in order. A DBNull in any of them makes the
                    ' implicit conversion to String throw; the Catch reports it after the fields
                    ' set so far have already changed.
                    purchaseentry.txtentryno.Text = dts.Tables(0).Rows(0).Item(0)
                    purchaseentry.txtinvnoauoto.Text = dts.Tables(0).Rows(0).Item(0)
                    purchaseentry.txtinvnoparty.Text = dts.Tables(0).Rows(0).Item(2)
                    ' The picker receives the stored date through Text, so it must be able to
                    ' parse that value's string form.
                    purchaseentry.DATETIMEPIKERreg.Text = dts.Tables(0).Rows(0).Item(3)
                    purchaseentry.txttime.Text = dts.Tables(0).Rows(0).Item(4)
                    purchaseentry.txtname.Text = dts.Tables(0).Rows(0).Item(5)
                    purchaseentry.txtaddress1.Text = dts.Tables(0).Rows(0).Item(6)
                    purchaseentry.txtaddress2.Text = dts.Tables(0).Rows(0).Item(7)
                    purchaseentry.txtmobno.Text = dts.Tables(0).Rows(0).Item(8)
                    purchaseentry.cmbrefby.Text = dts.Tables(0).Rows(0).Item(9)
                    purchaseentry.txtnotes.Text = dts.Tables(0).Rows(0).Item(10)
                    purchaseentry.txtamt.Text = dts.Tables(0).Rows(0).Item(11)
                    purchaseentry.txtdis.Text = dts.Tables(0).Rows(0).Item(12)
                    purchaseentry.txttax.Text = dts.Tables(0).Rows(0).Item(13)
                    purchaseentry.txtadj.Text = dts.Tables(0).Rows(0).Item(14)

                    purchaseentry.txtfrieghtamt.Text = dts.Tables(0).Rows(0).Item(15)
                    purchaseentry.txtcashdisper.Text = dts.Tables(0).Rows(0).Item(16)
                    purchaseentry.txtcashdisamt.Text = dts.Tables(0).Rows(0).Item(17)
                    purchaseentry.txtrounded.Text = dts.Tables(0).Rows(0).Item(18)
                    purchaseentry.txtnetamt.Text = dts.Tables(0).Rows(0).Item(19)
                    purchaseentry.txtreceiveamt.Text = dts.Tables(0).Rows(0).Item(20)
                    purchaseentry.cmbinvmode.Text = dts.Tables(0).Rows(0).Item(21)
                    ' Clearing first keeps items from a previously opened entry from mixing with
                    ' this one's.
                    purchaseentry.DataGridView1.Rows.Clear()
                    ' The detail query uses the same entry number. Unlike Fill, ExecuteReader
                    ' needs cnt to be open already.
                    cmd = New OleDbCommand("select * from purchaseentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & "", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read = True
                        ' Each detail row becomes one grid row in the grid's column order, not the
                        ' table's. After columns 1 to 8 come 12, 9, 14, 26, 10, 11, 13, 16 and 15,
                        ' then 17 to 20, 29, 30, 0, 25, 27, 28 and 31; for example, the ninth grid
                        ' cell shows column 12. The table needs at least 32 columns or Item(31)
                        ' throws.
                        purchaseentry.DataGridView1.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), reader.Item(29), reader.Item(30), reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(31))

                    End While
                    ' Closing here frees cnt for the next query, since an OleDbConnection carries
                    ' only one open reader at a time.
                    reader.Close()
                    purchaseentry.Show()
                    ' Swaps which of the two buttons is visible and sets Label17 to "Update". The
                    ' estimate branch does the same, where the hidden and shown buttons are
                    ' Button1save and Button2update.
                    purchaseentry.Button1.Hide()
                    purchaseentry.Button2.Show()
                    purchaseentry.Label17.Text = "Update"
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try


            End If
            ' Estimates read the same positions from their own header and detail tables into the
            ' same-named controls on purchaseentryestimate.
            If DataGridView1registrationrpt.CurrentRow.Cells(9).Value = "PUR-EST" Then
                Try
                    Dim dts As New DataSet
                    Dim str As String = "select * from purchaseentryestimate where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & ""
                    Dim adp As New OleDbDataAdapter(str, cnt)
                    Dim cmb As New OleDbCommandBuilder(adp)
                    adp.Fill(dts, "purchaseentryestimate")

                    purchaseentryestimate.txtentryno.Text = dts.Tables(0).Rows(0).Item(0)
                    purchaseentryestimate.txtinvnoauoto.Text = dts.Tables(0).Rows(0).Item(0)
                    purchaseentryestimate.txtinvnoparty.Text = dts.Tables(0).Rows(0).Item(2)
                    purchaseentryestimate.DATETIMEPIKERreg.Text = dts.Tables(0).Rows(0).Item(3)
                    purchaseentryestimate.txttime.Text = dts.Tables(0).Rows(0).Item(4)
                    purchaseentryestimate.txtname.Text = dts.Tables(0).Rows(0).Item(5)
                    purchaseentryestimate.txtaddress1.Text = dts.Tables(0).Rows(0).Item(6)
                    purchaseentryestimate.txtaddress2.Text = dts.Tables(0).Rows(0).Item(7)
                    purchaseentryestimate.txtmobno.Text = dts.Tables(0).Rows(0).Item(8)
                    purchaseentryestimate.cmbrefby.Text = dts.Tables(0).Rows(0).Item(9)
                    purchaseentryestimate.txtnotes.Text = dts.Tables(0).Rows(0).Item(10)
                    purchaseentryestimate.txtamt.Text = dts.Tables(0).Rows(0).Item(11)
                    purchaseentryestimate.txtdis.Text = dts.Tables(0).Rows(0).Item(12)
                    purchaseentryestimate.txttax.Text = dts.Tables(0).Rows(0).Item(13)
                    purchaseentryestimate.txtadj.Text = dts.Tables(0).Rows(0).Item(14)

                    purchaseentryestimate.txtfrieghtamt.Text = dts.Tables(0).Rows(0).Item(15)
                    purchaseentryestimate.txtcashdisper.Text = dts.Tables(0).Rows(0).Item(16)
                    purchaseentryestimate.txtcashdisamt.Text = dts.Tables(0).Rows(0).Item(17)
                    purchaseentryestimate.txtrounded.Text = dts.Tables(0).Rows(0).Item(18)
                    purchaseentryestimate.txtnetamt.Text = dts.Tables(0).Rows(0).Item(19)
                    purchaseentryestimate.txtreceiveamt.Text = dts.Tables(0).Rows(0).Item(20)
                    purchaseentryestimate.cmbinvmode.Text = dts.Tables(0).Rows(0).Item(21)
                    purchaseentryestimate.DataGridView1.Rows.Clear()
                    cmd = New OleDbCommand("select * from purchaseentrydetailest where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & "", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read = True
                        ' Unlike the purchase branch, grid cells 22 and 23 get the literal 0
                        ' instead of detail columns 29 and 30; the rest of the mapping is
                        ' identical.
                        purchaseentryestimate.DataGridView1.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), 0, 0, reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(31))

                    End While
                    reader.Close()
                    purchaseentryestimate.Show()
                    purchaseentryestimate.Button1save.Hide()
                    purchaseentryestimate.Button2update.Show()
                    purchaseentryestimate.Label17.Text = "Update"
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try


            End If
            ' Debit notes follow the same pattern, with two differences: header column 2 goes into
            ' the manual series number field and column 21 into ComboBox1. The items go into the
            ' debit note's own item grid.
            If DataGridView1registrationrpt.CurrentRow.Cells(9).Value = "DEBIT NOTE" Then
                Try
                    Dim dts As New DataSet
                    Dim str As String = "select * from debitnoteentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & ""
                    Dim adp As New OleDbDataAdapter(str, cnt)
                    Dim cmb As New OleDbCommandBuilder(adp)
                    adp.Fill(dts, "debitnoteentry")

                    debitnoteentry.txtentryno.Text = dts.Tables(0).Rows(0).Item(0)
                    debitnoteentry.txtinvnoauoto.Text = dts.Tables(0).Rows(0).Item(0)
                    debitnoteentry.txtseriesinvnomanual.Text = dts.Tables(0).Rows(0).Item(2)
                    debitnoteentry.DATETIMEPIKERreg.Text = dts.Tables(0).Rows(0).Item(3)
                    debitnoteentry.txttime.Text = dts.Tables(0).Rows(0).Item(4)
                    debitnoteentry.txtname.Text = dts.Tables(0).Rows(0).Item(5)
                    debitnoteentry.txtaddress1.Text = dts.Tables(0).Rows(0).Item(6)
                    debitnoteentry.txtaddress2.Text = dts.Tables(0).Rows(0).Item(7)
                    debitnoteentry.txtmobno.Text = dts.Tables(0).Rows(0).Item(8)
                    debitnoteentry.cmbrefby.Text = dts.Tables(0).Rows(0).Item(9)
                    debitnoteentry.txtnotes.Text = dts.Tables(0).Rows(0).Item(10)
                    debitnoteentry.txtamt.Text = dts.Tables(0).Rows(0).Item(11)
                    debitnoteentry.txtdis.Text = dts.Tables(0).Rows(0).Item(12)
                    debitnoteentry.txttax.Text = dts.Tables(0).Rows(0).Item(13)
                    debitnoteentry.txtadj.Text = dts.Tables(0).Rows(0).Item(14)

                    debitnoteentry.txtfrieghtamt.Text = dts.Tables(0).Rows(0).Item(15)
                    debitnoteentry.txtcashdisper.Text = dts.Tables(0).Rows(0).Item(16)
                    debitnoteentry.txtcashdisamt.Text = dts.Tables(0).Rows(0).Item(17)
                    debitnoteentry.txtrounded.Text = dts.Tables(0).Rows(0).Item(18)
                    debitnoteentry.txtnetamt.Text = dts.Tables(0).Rows(0).Item(19)
                    debitnoteentry.txtreceiveamt.Text = dts.Tables(0).Rows(0).Item(20)
                    debitnoteentry.ComboBox1.Text = dts.Tables(0).Rows(0).Item(21)
                    debitnoteentry.DataGridView1debitnoteitemdetail.Rows.Clear()
                    cmd = New OleDbCommand("select * from debitnoteentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & "", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read = True
                        ' Same column mapping as the estimate branch, including the zeros in cells
                        ' 22 and 23.
                        debitnoteentry.DataGridView1debitnoteitemdetail.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), 0, 0, reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(31))

                    End While
                    reader.Close()
                    debitnoteentry.Show()
                    debitnoteentry.Button1.Hide()
                    debitnoteentry.Button2.Show()
                    debitnoteentry.Label17.Text = "Update"
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try


            End If
        End If

    End Sub


    ''' <summary>
    ''' Enter acts like Tab by sending a Tab keystroke, which moves focus to the next control in tab
    ''' order. Escape closes the whole report.
    ''' </summary>
    Private Sub DateTimePicker1from_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Opens purchaseentry the same way F3 does on the grid: as an owned form, without loading any
    ''' record.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.AddOwnedForm(purchaseentry)
        purchaseentry.Show()
    End Sub
End Class
