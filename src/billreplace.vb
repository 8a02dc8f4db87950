' Lets a user pick a saved purchase entry or estimate entry by number, preview its series,
' account, net amount and date, and open it in the purchaseentryestimate or purchaseentry form
' with header fields and item grid filled in. Load fills both number lists, and each selection
' handler writes the same four labels, so the preview shows whichever list was touched last. Every
' query runs on the shared connection cnt through the shared cmd and reader, and each reader is
' closed before the next command is issued. Errors in any handler are caught and shown in a
' message box.
Imports System.Data.OleDb
Public Class billreplace

    ''' <summary>
    ''' Newest numbers come first because both queries sort entryno descending. The two lists are
    ''' filled in separate Try blocks, so a failure in the first still lets the second load.
    ''' </summary>
    Private Sub billreplace_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmd = New OleDbCommand("select entryno from purchaseentry order by entryno desc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbpurentryno.Items.Add(reader.Item(0))
            End While
            reader.Close()
        Catch ex As Exception : MsgBox(ex.Message)
        End Try

        Try
            cmd = New OleDbCommand("select entryno from purchaseentryestimate order by entryno desc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbstockinentryno.Items.Add(reader.Item(0))
            End While
            reader.Close()
        Catch ex As Exception : MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpurentryno.SelectedIndexChanged
        Try
            ' Labels are reset to a dash first so that a number with no matching row shows dashes
            ' rather than the previous entry's values. If several rows share the number, the last
            ' one read wins.
            Label6.Text = "-"
            Label7.Text = "-"
            Label8.Text = "-"
            Label9.Text = "-"
            ' Val turns the combo text into a number, so an empty selection queries entryno=0 and
            ' text such as "12a" queries 12.
            cmd = New OleDbCommand("select invseries,accountname,netamt,invdate from purchaseentry where entryno=" & Val(cmbpurentryno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Label6.Text = reader.Item(0)
                Label7.Text = reader.Item(1)
                Label8.Text = reader.Item(2)
                Label9.Text = reader.Item(3)
            End While
            reader.Close()
        Catch ex As Exception : MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the purchase entry chosen in cmbpurentryno into the purchaseentryestimate form,
    ''' taking the header from purchaseentry and the lines from purchaseentrydetail, then leaves
    ''' only the save action offered on that form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The target form is owned and shown before the lookup, so if the lookup fails it stays
        ' open with whatever it held before.
        AddOwnedForm(purchaseentryestimate)
        purchaseentryestimate.Show()
        Try
            Dim Dcomd As OleDbCommandBuilder
            Dim Dcoda As OleDbDataAdapter
            Dim Dcods As DataSet
            Dcods = New DataSet
            Dim Dqry As String = "select * from purchaseentry where entryno=" & Val(cmbpurentryno.Text) & ""
            Dcoda = New OleDbDataAdapter(Dqry, cnt)
            Dcomd = New OleDbCommandBuilder(Dcoda)
            ' Rows(0) below throws if no row matches, which lands in the catch. Fields are copied
            ' by column position, and a DBNull value throws on conversion to Text, leaving the
            ' remaining fields as they were.
            Dcoda.Fill(Dcods, "purchaseentry")
            purchaseentryestimate.txtentryno.Text = Dcods.Tables(0).Rows(0).Item(0)
            ' Column 0, the entry number, fills both the entry number box and the automatic
            ' invoice number box. Column 1 is not copied.
            purchaseentryestimate.txtinvnoauoto.Text = Dcods.Tables(0).Rows(0).Item(0)
            purchaseentryestimate.txtinvnoparty.Text = Dcods.Tables(0).Rows(0).Item(2)
            purchaseentryestimate.DATETIMEPIKERreg.Text = Dcods.Tables(0).Rows(0).Item(3)
            purchaseentryestimate.txttime.Text = Dcods.Tables(0).Rows(0).Item(4)

            purchaseentryestimate.txtname.Text = Dcods.Tables(0).Rows(0).Item(5)
            purchaseentryestimate.txtaddress1.Text = Dcods.Tables(0).Rows(0).Item(6)
            purchaseentryestimate.txtaddress2.Text = Dcods.Tables(0).Rows(0).Item(7)
            purchaseentryestimate.txtmobno.Text = Dcods.Tables(0).Rows(0).Item(8)
            purchaseentryestimate.cmbrefby.Text = Dcods.Tables(0).Rows(0).Item(9)
            purchaseentryestimate.txtnotes.Text = Dcods.Tables(0).Rows(0).Item(10)
            purchaseentryestimate.txtamt.Text = Dcods.Tables(0).Rows(0).Item(11)
            purchaseentryestimate.txtdis.Text = Dcods.Tables(0).Rows(0).Item(12)
            purchaseentryestimate.txttax.Text = Dcods.Tables(0).Rows(0).Item(13)
            purchaseentryestimate.txtadj.Text = Dcods.Tables(0).Rows(0).Item(14)
            purchaseentryestimate.txtfrieghtamt.Text = Dcods.Tables(0).Rows(0).Item(15)
            purchaseentryestimate.txtcashdisper.Text = Dcods.Tables(0).Rows(0).Item(16)
            purchaseentryestimate.txtcashdisamt.Text = Dcods.Tables(0).Rows(0).Item(17)
            purchaseentryestimate.txtrounded.Text = Dcods.Tables(0).Rows(0).Item(18)
            purchaseentryestimate.txtnetamt.Text = Dcods.Tables(0).Rows(0).Item(19)
            purchaseentryestimate.txtreceiveamt.Text = Dcods.Tables(0).Rows(0).Item(20)
            purchaseentryestimate.cmbinvmode.Text = Dcods.Tables(0).Rows(0).Item(21)
            ' Clearing first keeps lines from an earlier load out of the new grid.
            purchaseentryestimate.DataGridView1.Rows.Clear()

            cmd = New OleDbCommand("select * from purchaseentrydetail where entryno=" & Val(cmbpurentryno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read

                ' Arguments fill grid cells by position, so this 28-value order must match the
                ' grid's column order. For example, detail column 12 goes into the ninth cell and
                ' column 0 into the twenty-fourth.
                purchaseentryestimate.DataGridView1.Rows.Add(reader.Item(1), (reader.Item(2)), (reader.Item(3)), (reader.Item(4)), (reader.Item(5)), (reader.Item(6)), (reader.Item(7)), (reader.Item(8)), (reader.Item(12)), (reader.Item(9)), (reader.Item(14)), (reader.Item(26)), (reader.Item(10)), (reader.Item(11)), (reader.Item(13)), (reader.Item(16)), (reader.Item(15)), (reader.Item(17)), (reader.Item(18)), (reader.Item(19)), (reader.Item(20)), (reader.Item(29)), (reader.Item(30)), (reader.Item(0)), (reader.Item(25)), (reader.Item(27)), (reader.Item(28)), (reader.Item(31)))

            End While
            reader.Close()

            purchaseentryestimate.Show()
            ' Save mode shows the save button, ticks CheckBox1 and sets the label to Save. It also
            ' hides the update and delete buttons.
            purchaseentryestimate.Button1save.Show()
            purchaseentryestimate.CheckBox1.Checked = True
            purchaseentryestimate.Label17.Text = "Save"

            purchaseentryestimate.Button2update.Hide()
            purchaseentryestimate.btndel.Hide()
        Catch ex As Exception : MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbstockinentryno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbstockinentryno.SelectedIndexChanged
        Try
            Label6.Text = "-"
            Label7.Text = "-"
            Label8.Text = "-"
            Label9.Text = "-"
            ' Same preview as the cmbpurentryno handler, but read from purchaseentryestimate. It
            ' writes the same four labels, replacing the other list's preview.
            cmd = New OleDbCommand("select invseries,accountname,netamt,invdate from purchaseentryestimate where entryno=" & Val(cmbstockinentryno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                Label6.Text = reader.Item(0)
                Label7.Text = reader.Item(1)
                Label8.Text = reader.Item(2)
                Label9.Text = reader.Item(3)
            End While
            reader.Close()
        Catch ex As Exception : MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads into the purchaseentry form the purchaseentry header and purchaseentrydetail lines
    ''' whose entryno equals the number chosen in cmbstockinentryno. It then shows Button1 and hides
    ''' Button2.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' Here the form is shown inside the Try, so an error while showing it is also
            ' reported.
            AddOwnedForm(purchaseentry)
            purchaseentry.Show()
            Dim Dcomd As OleDbCommandBuilder
            Dim Dcoda As OleDbDataAdapter
            Dim Dcods As DataSet
            Dcods = New DataSet
            Dim Dqry As String = "select * from purchaseentry where entryno=" & Val(cmbstockinentryno.Text) & ""
            Dcoda = New OleDbDataAdapter(Dqry, cnt)
            Dcomd = New OleDbCommandBuilder(Dcoda)
            Dcoda.Fill(Dcods, "purchaseentry")
            ' As in Button1_Click, column 0 fills both number boxes and column 1 is skipped. A
            ' missing row or a DBNull column ends the copy at that field.
            purchaseentry.txtentryno.Text = Dcods.Tables(0).Rows(0).Item(0)
            purchaseentry.txtinvnoauoto.Text = Dcods.Tables(0).Rows(0).Item(0)
            purchaseentry.txtinvnoparty.Text = Dcods.Tables(0).Rows(0).Item(2)
            purchaseentry.DATETIMEPIKERreg.Text = Dcods.Tables(0).Rows(0).Item(3)
            purchaseentry.txttime.Text = Dcods.Tables(0).Rows(0).Item(4)

            purchaseentry.txtname.Text = Dcods.Tables(0).Rows(0).Item(5)
            purchaseentry.txtaddress1.Text = Dcods.Tables(0).Rows(0).Item(6)
            purchaseentry.txtaddress2.Text = Dcods.Tables(0).Rows(0).Item(7)
            purchaseentry.txtmobno.Text = Dcods.Tables(0).Rows(0).Item(8)
            purchaseentry.cmbrefby.Text = Dcods.Tables(0).Rows(0).Item(9)
            purchaseentry.txtnotes.Text = Dcods.Tables(0).Rows(0).Item(10)
            purchaseentry.txtamt.Text = Dcods.Tables(0).Rows(0).Item(11)
            purchaseentry.txtdis.Text = Dcods.Tables(0).Rows(0).Item(12)
            purchaseentry.txttax.Text = Dcods.Tables(0).Rows(0).Item(13)
            purchaseentry.txtadj.Text = Dcods.Tables(0).Rows(0).Item(14)
            purchaseentry.txtfrieghtamt.Text = Dcods.Tables(0).Rows(0).Item(15)
            purchaseentry.txtcashdisper.Text = Dcods.Tables(0).Rows(0).Item(16)
            purchaseentry.txtcashdisamt.Text = Dcods.Tables(0).Rows(0).Item(17)
            purchaseentry.txtrounded.Text = Dcods.Tables(0).Rows(0).Item(18)
            purchaseentry.txtnetamt.Text = Dcods.Tables(0).Rows(0).Item(19)
            purchaseentry.txtreceiveamt.Text = Dcods.Tables(0).Rows(0).Item(20)
            purchaseentry.cmbinvmode.Text = Dcods.Tables(0).Rows(0).Item(21)
            ' Columns 31 to 36 fill fields that only this form receives. A result with fewer
            ' columns makes Item throw, and the catch reports it.
            purchaseentry.txtmanualgattaxentry.Text = Dcods.Tables(0).Rows(0).Item(31)
            purchaseentry.DateTimePicker2entrydate.Text = Dcods.Tables(0).Rows(0).Item(32)
            purchaseentry.txtinvoiceamtmanual.Text = Dcods.Tables(0).Rows(0).Item(33)
            purchaseentry.txtamountcalculate.Text = Dcods.Tables(0).Rows(0).Item(34)
            purchaseentry.txttcsper.Text = Dcods.Tables(0).Rows(0).Item(35)
            purchaseentry.txttcsamt.Text = Dcods.Tables(0).Rows(0).Item(36)

            ' Clearing keeps grid lines from a previous load from mixing with this entry's lines.
            purchaseentry.DataGridView1.Rows.Clear()

            cmd = New OleDbCommand("select * from purchaseentrydetail where entryno=" & Val(cmbstockinentryno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            While reader.Read

                ' Uses the same 28-value positional order as the estimate grid, so both grids must
                ' keep matching column layouts.
                purchaseentry.DataGridView1.Rows.Add(reader.Item(1), (reader.Item(2)), (reader.Item(3)), (reader.Item(4)), (reader.Item(5)), (reader.Item(6)), (reader.Item(7)), (reader.Item(8)), (reader.Item(12)), (reader.Item(9)), (reader.Item(14)), (reader.Item(26)), (reader.Item(10)), (reader.Item(11)), (reader.Item(13)), (reader.Item(16)), (reader.Item(15)), (reader.Item(17)), (reader.Item(18)), (reader.Item(19)), (reader.Item(20)), (reader.Item(29)), (reader.Item(30)), (reader.Item(0)), (reader.Item(25)), (reader.Item(27)), (reader.Item(28)), (reader.Item(31)))

            End While
            reader.Close()

            ' Button1 is shown and the label set to Save, while Button2 is hidden.
            purchaseentry.Button1.Show()
            purchaseentry.Label17.Text = "Save"

            purchaseentry.Button2.Hide()
        Catch ex As Exception : MsgBox(ex.Message)
        End Try
    End Sub
End Class
