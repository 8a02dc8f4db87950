' Opens a saved credit note or purchase estimate for editing, chosen by the entry number in column
' 4 of the selected row of DataGridView1registrationrpt. Each routine reads the header row into a
' DataSet through an adapter on the shared connection cnt, copies its columns into the target
' form's fields, then streams the detail rows through the shared cmd and reader into that form's
' item grid. Finally it switches the form to update mode by hiding Save and showing Update. Any
' failure, including an unmatched entry number, ends in a message box, and the fields filled
' before the failure keep their new values.
Imports System.Data.OleDb
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine


Partial Public Class realtimebillopen
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Loads the credit note whose entryno matches the selected report row into creditnoteentry.
    ''' For example, a cell holding "15" gives Val 15 and the query "where entryno=15"; an empty
    ''' cell gives 0. When no header row matches, Rows(0) raises an exception, so the grid is never
    ''' cleared and the update buttons are never switched.
    ''' </summary>
    Sub cnretilfinalbill()


        Try

            Dim cnserailid As OleDbCommandBuilder
            Dim cndata As OleDbDataAdapter
            Dim cnds As DataSet
            Dim sql2 As String
            cnds = New DataSet
            sql2 = "select * from creditnoteentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
            cndata = New OleDbDataAdapter(sql2, cnt)
            cnserailid = New OleDbCommandBuilder(cndata)

            cndata.Fill(cnds, "creditnoteentry")

            ' Header columns are read by position, so the field mapping depends on the column
            ' order of creditnoteentry. Columns 22 to 30 are never read. A null column cannot
            ' convert to String and lands in the Catch, which leaves the later fields unfilled.
            creditnoteentry.txtentryno.Text = cnds.Tables(0).Rows(0).Item(0)


            creditnoteentry.txtinvnoauoto.Text = cnds.Tables(0).Rows(0).Item(0)
            creditnoteentry.txtseriesinvnomanual.Text = cnds.Tables(0).Rows(0).Item(2)
            creditnoteentry.DATETIMEPIKERreg.Text = cnds.Tables(0).Rows(0).Item(3)
            creditnoteentry.txttime.Text = cnds.Tables(0).Rows(0).Item(4)
            creditnoteentry.txtname.Text = cnds.Tables(0).Rows(0).Item(5)
            creditnoteentry.txtaddress1.Text = cnds.Tables(0).Rows(0).Item(6)
            creditnoteentry.txtaddress2.Text = cnds.Tables(0).Rows(0).Item(7)
            creditnoteentry.txtmobno.Text = cnds.Tables(0).Rows(0).Item(8)
            creditnoteentry.cmbrefby.Text = cnds.Tables(0).Rows(0).Item(9)
            creditnoteentry.txtnotes.Text = cnds.Tables(0).Rows(0).Item(10)
            creditnoteentry.txtamt.Text = cnds.Tables(0).Rows(0).Item(11)
            creditnoteentry.txtdis.Text = cnds.Tables(0).Rows(0).Item(12)
            creditnoteentry.txttax.Text = cnds.Tables(0).Rows(0).Item(13)
            creditnoteentry.txtadj.Text = cnds.Tables(0).Rows(0).Item(14)
            creditnoteentry.txtfrieghtamt.Text = cnds.Tables(0).Rows(0).Item(15)
            creditnoteentry.txtcashdisper.Text = cnds.Tables(0).Rows(0).Item(16)
            creditnoteentry.txtcashdisamt.Text = cnds.Tables(0).Rows(0).Item(17)
            creditnoteentry.txtrounded.Text = cnds.Tables(0).Rows(0).Item(18)
            creditnoteentry.txtnetamt.Text = cnds.Tables(0).Rows(0).Item(19)
            creditnoteentry.txtreceiveamt.Text = cnds.Tables(0).Rows(0).Item(20)

            creditnoteentry.ComboBox1.Text = cnds.Tables(0).Rows(0).Item(21)
            creditnoteentry.txtregbillno.Text = cnds.Tables(0).Rows(0).Item(31)

            ' The grid is cleared before any detail rows are added, so opening a second entry does
            ' not append to the first one's items.
            creditnoteentry.DataGridView1itemsale.Rows.Clear()

            ' ExecuteReader needs cnt already open, unlike Fill, which opens and closes a closed
            ' connection on its own.
            cmd = New OleDbCommand("select * from creditnotedetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True

                With creditnoteentry.DataGridView1itemsale.Rows
                    ' The argument order follows the grid's column order, not the table's, so
                    ' reader columns are reordered (12 comes before 9, and 0 comes near the end).
                    ' The literal 0 fills the grid column placed just before the value of column
                    ' 31.
                    .Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), reader.Item(29), reader.Item(30), reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), 0, reader.Item(31))
                End With

            Loop


            ' The reader is closed before the routine ends because cmd and reader are class-level
            ' and are reused by the other loader.
            reader.Close()
            creditnoteentry.Button1save.Hide()
            creditnoteentry.Button2update.Show()
            creditnoteentry.Label17.Text = "Update"
            ' Both number fields are set again from the grid cell's raw value, replacing the
            ' values taken from header column 0 above.
            creditnoteentry.txtinvnoauoto.Text = Me.DataGridView1registrationrpt.CurrentRow.Cells(4).Value
            creditnoteentry.txtentryno.Text = Me.DataGridView1registrationrpt.CurrentRow.Cells(4).Value

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same sequence as cnretilfinalbill but for purchaseentryestimate and its detail
    ''' table purchaseentrydetailest. The header mapping here also reads columns 31 and 32, as the
    ''' entry date and the manual invoice amount.
    ''' </summary>
    Sub purestimatefinalbill()


        Try

            Dim cnserailid As OleDbCommandBuilder
            Dim cndata As OleDbDataAdapter
            Dim cnds As DataSet
            Dim sql2 As String
            cnds = New DataSet
            sql2 = "select * from purchaseentryestimate where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
            cndata = New OleDbDataAdapter(sql2, cnt)
            cnserailid = New OleDbCommandBuilder(cndata)

            cndata.Fill(cnds, "purchaseentryestimate")

            purchaseentryestimate.txtentryno.Text = cnds.Tables(0).Rows(0).Item(0)


            purchaseentryestimate.txtinvnoauoto.Text = cnds.Tables(0).Rows(0).Item(0)
            purchaseentryestimate.txtinvnoparty.Text = cnds.Tables(0).Rows(0).Item(2)
            purchaseentryestimate.DATETIMEPIKERreg.Text = cnds.Tables(0).Rows(0).Item(3)
            purchaseentryestimate.txttime.Text = cnds.Tables(0).Rows(0).Item(4)
            purchaseentryestimate.txtname.Text = cnds.Tables(0).Rows(0).Item(5)
            purchaseentryestimate.txtaddress1.Text = cnds.Tables(0).Rows(0).Item(6)
            purchaseentryestimate.txtaddress2.Text = cnds.Tables(0).Rows(0).Item(7)
            purchaseentryestimate.txtmobno.Text = cnds.Tables(0).Rows(0).Item(8)
            purchaseentryestimate.cmbrefby.Text = cnds.Tables(0).Rows(0).Item(9)
            purchaseentryestimate.txtnotes.Text = cnds.Tables(0).Rows(0).Item(10)
            purchaseentryestimate.txtamt.Text = cnds.Tables(0).Rows(0).Item(11)
            purchaseentryestimate.txtdis.Text = cnds.Tables(0).Rows(0).Item(12)
            purchaseentryestimate.txttax.Text = cnds.Tables(0).Rows(0).Item(13)
            purchaseentryestimate.txtadj.Text = cnds.Tables(0).Rows(0).Item(14)
            purchaseentryestimate.txtfrieghtamt.Text = cnds.Tables(0).Rows(0).Item(15)
            purchaseentryestimate.txtcashdisper.Text = cnds.Tables(0).Rows(0).Item(16)
            purchaseentryestimate.txtcashdisamt.Text = cnds.Tables(0).Rows(0).Item(17)
            purchaseentryestimate.txtrounded.Text = cnds.Tables(0).Rows(0).Item(18)
            purchaseentryestimate.txtnetamt.Text = cnds.Tables(0).Rows(0).Item(19)
            purchaseentryestimate.txtreceiveamt.Text = cnds.Tables(0).Rows(0).Item(20)
            purchaseentryestimate.cmbinvmode.Text = cnds.Tables(0).Rows(0).Item(21)
            purchaseentryestimate.DateTimePicker2entrydate.Text = cnds.Tables(0).Rows(0).Item(31)
            purchaseentryestimate.txtinvoiceamtmanual.Text = cnds.Tables(0).Rows(0).Item(32)
            purchaseentryestimate.DataGridView1.Rows.Clear()

            cmd = New OleDbCommand("select * from purchaseentrydetailest where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read = True

                With purchaseentryestimate.DataGridView1.Rows
                    ' This grid takes one fewer value than the credit note grid and has no literal
                    ' filler. Columns 15 and 16 are passed in table order here.
                    .Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(15), reader.Item(16), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), reader.Item(29), reader.Item(30), reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(31))
                End With

            Loop


            reader.Close()
            ' The form is shown before its buttons are toggled, so it opens already in update mode
            ' with Update and Delete visible. CheckBox1 is ticked as part of that state.
            purchaseentryestimate.Show()
            purchaseentryestimate.Button1save.Hide()
            purchaseentryestimate.CheckBox1.Checked = True
            purchaseentryestimate.Label17.Text = "Update"
            purchaseentryestimate.Button2update.Show()
            purchaseentryestimate.btndel.Show()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Has an empty body, so key presses in the report grid get only the grid's default handling.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1registrationrpt.KeyPress

    End Sub
End Class
