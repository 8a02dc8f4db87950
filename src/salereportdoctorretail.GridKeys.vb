' Handles keystrokes in a report grid whose rows list sale, estimate and credit-note entries, and
' reopens the chosen entry in its own entry form for editing. F3 shows an extra panel, Escape
' returns to the date-range panel, and Enter reads the row's type from cell 9 and its entry number
' from cell 8. For the matching type, the header row is loaded through a data adapter into the
' form's fields. The item grid is then rebuilt from the detail table using the shared cnt
' connection and the shared cmd and reader. Finally the form's buttons switch to update mode.
Imports System.Data.OleDb

Partial Public Class salereportdoctorretail
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker1from As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents datagrideview1itemname As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Three keys are checked independently, so each press runs at most the one branch whose key
    ''' matches; other keys fall through with no effect.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        ' F3 only shows GroupBox4 on top of the current view and leaves the report grid visible.
        If e.KeyCode = Keys.F3 Then
            GroupBox4.Show()
        End If
        ' Escape hides the results grid, the item-name grid and the other panels, then puts focus
        ' on the from-date picker so a new date range can be entered straight away.
        If e.KeyCode = Keys.Escape Then
            GroupBox2.Hide()
            GroupBox3.Hide()
            DataGridView1registrationrpt.Hide()
            GroupBox1.Show()
            datagrideview1itemname.Hide()
            DateTimePicker1from.Select()
        End If
        ' Enter needs a selected row. Cell 9 holds the document type and cell 8 the entry number,
        ' and the three type checks below each test cell 9 separately. A type other than SALE-R,
        ' EST-SALE or CN opens nothing.
        If e.KeyCode = Keys.Enter AndAlso DataGridView1registrationrpt.CurrentRow IsNot Nothing Then
            If DataGridView1registrationrpt.CurrentRow.Cells(9).Value = "SALE-R" Then
                ' Owning the entry form keeps it in front of this report and lets it be minimized
                ' and closed along with it. The form is shown before the Try, so if loading fails
                ' it stays open with whatever it already held.
                Me.AddOwnedForm(saleentry)
                saleentry.Show()
                Try
                    Dim custrecover As New DataSet
                    ' Val turns the entry-number cell into a number. "125" gives 125 and "12abc"
                    ' gives 12, while text with no leading digits gives 0, so the query then looks
                    ' for entry 0.
                    Dim customer As String = "select * from saleentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & ""
                    Dim custadapter As New OleDbDataAdapter(customer, cnt)
                    Dim custbuild As New OleDbCommandBuilder(custadapter)
                    ' When no row matches, Fill leaves the table empty and the Rows(0) read below
                    ' throws. The message box in the Catch reports that, and the form's fields
                    ' keep their previous contents.
                    custadapter.Fill(custrecover, "saleentry")
                    ' These fields are read by column position from select *, so the mapping
                    ' depends on the saleentry column order. A null in the address, mobile,
                    ' referrer or notes column loads as empty text; a null in any other column
                    ' throws at that field, and the fields after it stay unfilled.
                    saleentry.txtentryno.Text = custrecover.Tables(0).Rows(0).Item(0)
                    saleentry.txtinvno.Text = custrecover.Tables(0).Rows(0).Item(1)
                    saleentry.txtseries.Text = custrecover.Tables(0).Rows(0).Item(2)
                    saleentry.DATETIMEPIKERreg.Text = custrecover.Tables(0).Rows(0).Item(3)
                    saleentry.txttime.Text = custrecover.Tables(0).Rows(0).Item(4)
                    saleentry.txtname.Text = custrecover.Tables(0).Rows(0).Item(5)
                    saleentry.txtaddress1.Text = custrecover.Tables(0).Rows(0).Item(6).ToString()
                    saleentry.txtaddress2.Text = custrecover.Tables(0).Rows(0).Item(7).ToString()
                    saleentry.txtmobno.Text = custrecover.Tables(0).Rows(0).Item(8).ToString()
                    saleentry.cmbrefby.Text = custrecover.Tables(0).Rows(0).Item(9).ToString()
                    saleentry.txtnotes.Text = custrecover.Tables(0).Rows(0).Item(10).ToString()
                    saleentry.txtamt.Text = custrecover.Tables(0).Rows(0).Item(11)
                    saleentry.txtdis.Text = custrecover.Tables(0).Rows(0).Item(12)
                    saleentry.txttax.Text = custrecover.Tables(0).Rows(0).Item(13)
                    saleentry.txtadj.Text = custrecover.Tables(0).Rows(0).Item(14)
                    saleentry.txtfrieghtamt.Text = custrecover.Tables(0).Rows(0).Item(15)
                    saleentry.txtcashdisper.Text = custrecover.Tables(0).Rows(0).Item(16)
                    saleentry.txtcashdisamt.Text = custrecover.Tables(0).Rows(0).Item(17)
                    saleentry.txtrounded.Text = custrecover.Tables(0).Rows(0).Item(18)
                    saleentry.txtnetamt.Text = custrecover.Tables(0).Rows(0).Item(19)
                    saleentry.txtreceiveamt.Text = custrecover.Tables(0).Rows(0).Item(20)
                    saleentry.ComboBox1.Text = custrecover.Tables(0).Rows(0).Item(21)
                    ' The item grid is cleared first so that reopening the form for another entry
                    ' replaces its lines instead of appending to them.
                    saleentry.DataGridView1itemsale.Rows.Clear()
                    ' ExecuteReader needs cnt to be open already, whereas Fill opens and closes a
                    ' closed connection on its own. The reader is kept in the shared reader field
                    ' and must be closed before cnt can run another reader.
                    cmd = New OleDbCommand("select * from saleentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & "", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' The arguments follow the grid's column order, not the detail table's.
                        ' Grid columns 0 to 7 take detail columns 1 to 8, column 8 takes 12, and
                        ' column 9 takes 9. Grid columns 21 and 22 are set to 0, column 23 takes
                        ' detail column 0, and the last of the 29 values comes from detail column
                        ' 24. The grid needs at least 29 columns, or Rows.Add throws.
                        saleentry.DataGridView1itemsale.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), 0, 0, reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(29), reader.Item(24))
                    End While
                    reader.Close()
                    ' Hiding Button1 and showing Button2 with the "Update" caption puts the form
                    ' in its update state for the loaded entry, rather than the state used for a
                    ' new one.
                    saleentry.Button1.Hide()
                    saleentry.Button2.Show()
                    saleentry.Label17.Text = "Update"

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            ' The estimate branch follows the same steps as the sale branch but reads the
            ' saleentryest and saleentrydetailest tables into the estimate form.
            If DataGridView1registrationrpt.CurrentRow.Cells(9).Value = "EST-SALE" Then
                Me.AddOwnedForm(saleentryretailest)
                saleentryretailest.Show()
                Try
                    Dim custrecover As New DataSet
                    Dim customer As String = "select * from saleentryest where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & ""
                    Dim custadapter As New OleDbDataAdapter(customer, cnt)
                    Dim custbuild As New OleDbCommandBuilder(custadapter)
                    custadapter.Fill(custrecover, "saleentryest")
                    saleentryretailest.txtentryno.Text = custrecover.Tables(0).Rows(0).Item(0)
                    ' The invoice-number box takes column 0, the same value as the entry number,
                    ' instead of column 1 as in the sale branch.
                    saleentryretailest.txtinvno.Text = custrecover.Tables(0).Rows(0).Item(0)
                    saleentryretailest.txtseries.Text = custrecover.Tables(0).Rows(0).Item(2)
                    saleentryretailest.DATETIMEPIKERreg.Text = custrecover.Tables(0).Rows(0).Item(3)
                    saleentryretailest.txttime.Text = custrecover.Tables(0).Rows(0).Item(4)
                    saleentryretailest.txtname.Text = custrecover.Tables(0).Rows(0).Item(5)
                    saleentryretailest.txtaddress1.Text = custrecover.Tables(0).Rows(0).Item(6).ToString()
                    saleentryretailest.txtaddress2.Text = custrecover.Tables(0).Rows(0).Item(7).ToString()
                    saleentryretailest.txtmobno.Text = custrecover.Tables(0).Rows(0).Item(8).ToString()
                    saleentryretailest.cmbrefby.Text = custrecover.Tables(0).Rows(0).Item(9).ToString()
                    saleentryretailest.txtnotes.Text = custrecover.Tables(0).Rows(0).Item(10).ToString()
                    saleentryretailest.txtamt.Text = custrecover.Tables(0).Rows(0).Item(11)
                    saleentryretailest.txtdis.Text = custrecover.Tables(0).Rows(0).Item(12)
                    saleentryretailest.txttax.Text = custrecover.Tables(0).Rows(0).Item(13)
                    saleentryretailest.txtadj.Text = custrecover.Tables(0).Rows(0).Item(14)
                    saleentryretailest.txtfrieghtamt.Text = custrecover.Tables(0).Rows(0).Item(15)
                    saleentryretailest.txtcashdisper.Text = custrecover.Tables(0).Rows(0).Item(16)
                    saleentryretailest.txtcashdisamt.Text = custrecover.Tables(0).Rows(0).Item(17)
                    saleentryretailest.txtrounded.Text = custrecover.Tables(0).Rows(0).Item(18)
                    saleentryretailest.txtnetamt.Text = custrecover.Tables(0).Rows(0).Item(19)
                    saleentryretailest.txtreceiveamt.Text = custrecover.Tables(0).Rows(0).Item(20)
                    ' Column 21 goes to cmbinvmode here, where the sale form puts it in ComboBox1.
                    saleentryretailest.cmbinvmode.Text = custrecover.Tables(0).Rows(0).Item(21)
                    saleentryretailest.DataGridView1.Rows.Clear()
                    cmd = New OleDbCommand("select * from saleentrydetailest where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & "", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' The detail-to-grid column mapping is identical to the sale branch,
                        ' ending with detail column 24.
                        saleentryretailest.DataGridView1.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), 0, 0, reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(29), reader.Item(24))
                    End While
                    reader.Close()
                    saleentryretailest.Button1.Hide()
                    saleentryretailest.Button2.Show()
                    saleentryretailest.Label17.Text = "Update"

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
            ' The credit-note branch reads creditnoteentry and creditnotedetail. Like the estimate
            ' branch, it fills the automatic invoice-number box from column 0.
            If DataGridView1registrationrpt.CurrentRow.Cells(9).Value = "CN" Then
                Me.AddOwnedForm(creditnoteentry)
                creditnoteentry.Show()
                Try
                    Dim custrecover As New DataSet
                    Dim customer As String = "select * from creditnoteentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & ""
                    Dim custadapter As New OleDbDataAdapter(customer, cnt)
                    Dim custbuild As New OleDbCommandBuilder(custadapter)
                    custadapter.Fill(custrecover, "creditnoteentry")
                    creditnoteentry.txtentryno.Text = custrecover.Tables(0).Rows(0).Item(0)
                    creditnoteentry.txtinvnoauoto.Text = custrecover.Tables(0).Rows(0).Item(0)
                    creditnoteentry.txtseriesinvnomanual.Text = custrecover.Tables(0).Rows(0).Item(2)
                    creditnoteentry.DATETIMEPIKERreg.Text = custrecover.Tables(0).Rows(0).Item(3)
                    creditnoteentry.txttime.Text = custrecover.Tables(0).Rows(0).Item(4)
                    creditnoteentry.txtname.Text = custrecover.Tables(0).Rows(0).Item(5)
                    creditnoteentry.txtaddress1.Text = custrecover.Tables(0).Rows(0).Item(6).ToString()
                    creditnoteentry.txtaddress2.Text = custrecover.Tables(0).Rows(0).Item(7).ToString()
                    creditnoteentry.txtmobno.Text = custrecover.Tables(0).Rows(0).Item(8).ToString()
                    creditnoteentry.cmbrefby.Text = custrecover.Tables(0).Rows(0).Item(9).ToString()
                    creditnoteentry.txtnotes.Text = custrecover.Tables(0).Rows(0).Item(10).ToString()
                    creditnoteentry.txtamt.Text = custrecover.Tables(0).Rows(0).Item(11)
                    creditnoteentry.txtdis.Text = custrecover.Tables(0).Rows(0).Item(12)
                    creditnoteentry.txttax.Text = custrecover.Tables(0).Rows(0).Item(13)
                    creditnoteentry.txtadj.Text = custrecover.Tables(0).Rows(0).Item(14)
                    creditnoteentry.txtfrieghtamt.Text = custrecover.Tables(0).Rows(0).Item(15)
                    creditnoteentry.txtcashdisper.Text = custrecover.Tables(0).Rows(0).Item(16)
                    creditnoteentry.txtcashdisamt.Text = custrecover.Tables(0).Rows(0).Item(17)
                    creditnoteentry.txtrounded.Text = custrecover.Tables(0).Rows(0).Item(18)
                    creditnoteentry.txtnetamt.Text = custrecover.Tables(0).Rows(0).Item(19)
                    creditnoteentry.txtreceiveamt.Text = custrecover.Tables(0).Rows(0).Item(20)
                    creditnoteentry.ComboBox1.Text = custrecover.Tables(0).Rows(0).Item(21)
                    creditnoteentry.DataGridView1itemsale.Rows.Clear()
                    cmd = New OleDbCommand("select * from creditnotedetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(8).Value) & "", cnt)
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' The mapping matches the other two branches except for the last grid
                        ' value, which comes from detail column 31 instead of 24.
                        creditnoteentry.DataGridView1itemsale.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), 0, 0, reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(29), reader.Item(31))
                    End While
                    reader.Close()
                    ' This form names its buttons Button1save and Button2update, but they are
                    ' toggled the same way as in the other two branches.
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
        ' Enter is turned into a Tab keystroke, which moves focus to the next control in tab order
        ' so the date range can be confirmed without the mouse.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub DateTimePicker1to_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
