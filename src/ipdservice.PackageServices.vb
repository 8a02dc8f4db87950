' Loads a chosen treatment package into the IPD service grid and saves each of its rows to the
' ipdservice table. It also opens the registration form in edit mode, filled from the patient's
' registration row and fee setup, and opens the receipt form filled from this form and the receipt
' row selected in DataGridView4. All handlers share the class-level cmd, reader and cnt, so each
' reader must be closed before the next command runs on that connection.
Imports System.Data.OleDb

Partial Public Class ipdservice
    Inherits System.Windows.Forms.Form

    Private Sub cmbselectpackagename_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbselectpackagename.SelectedIndexChanged
        ' Clearing first matters because the insert loop below walks every grid row, so only the
        ' newly loaded package rows get saved.
        Me.DataGridView1ipd.Rows.Clear()
        ' OleDb binds "?" placeholders by position, not by parameter name, so the order of
        ' AddWithValue calls is what counts.
        cmd = New OleDbCommand("select servicename,charge,qty,totalamount from packageentry where treatmentname=?", cnt)
        cmd.Parameters.AddWithValue("@treatmentname", Me.cmbselectpackagename.Text)
        reader = cmd.ExecuteReader()
        Do While reader.Read() = True
            ' The four package columns land in cells 0, 2, 3 and 4, with fixed markers in cells 1
            ' and 5. Every row gets the same serial Val(txtascno)+1, so "4" gives 5 on each row
            ' and "" gives 1.
            Me.DataGridView1ipd.Rows.Add(reader(0), ".", reader(1), reader(2), reader(3), "Delete", txtipdno.Text, datetimepickerservicedt.Text, txtname.Text, txtregno.Text, txtrecamt.Text, txtservicegroup.Text, Val(txtascno.Text) + 1, txttaxper.Text, txttaxamt.Text)
        Loop
        ' The reader is closed here because the inserts below reuse cnt.
        reader.Close()
        Dim Counter As Integer

        For Counter = 0 To Me.DataGridView1ipd.Rows.Count - 1

            ' Values go in table column order, so the thirteen placeholders must match the
            ' thirteen parameters added below, one for one. The literals fill the remaining
            ' columns with fixed defaults.
            cmd = New OleDbCommand("insert into ipdservice values(?, '0', ?, ?, ?, 'delete', ?, ?, ?, ?, ?, ?, 0, 0, ?, ?, '0', 'NO GROUP', ?, 1, 0, 0, 0)", cnt)
            ' Cells 0, 2, 3 and 4 hold service name, charge, quantity and total, as placed by the
            ' load loop above.
            cmd.Parameters.AddWithValue("@servicename", Me.DataGridView1ipd.Rows(Counter).Cells(0).Value)
            cmd.Parameters.AddWithValue("@charge", Me.DataGridView1ipd.Rows(Counter).Cells(2).Value)
            cmd.Parameters.AddWithValue("@qty", Me.DataGridView1ipd.Rows(Counter).Cells(3).Value)
            cmd.Parameters.AddWithValue("@totalamount", Me.DataGridView1ipd.Rows(Counter).Cells(4).Value)
            cmd.Parameters.AddWithValue("@ipdno", txtipdno.Text)
            cmd.Parameters.AddWithValue("@servicedt", datetimepickerservicedt.Text)
            ' The entry date comes from DateTimePicker1, separate from the service date on the
            ' line above.
            cmd.Parameters.AddWithValue("@entrydt", DateTimePicker1.Text)
            cmd.Parameters.AddWithValue("@name", txtname.Text)
            cmd.Parameters.AddWithValue("@regno", txtregno.Text)
            cmd.Parameters.AddWithValue("@roomname", txtroomname.Text)
            ' The user name and time are read from labels on the homepage form, not from this
            ' form.
            cmd.Parameters.AddWithValue("@user", homepage.Label2user.Text)
            cmd.Parameters.AddWithValue("@time", homepage.lbltime.Text)
            cmd.Parameters.AddWithValue("@regmaxbillno", txtregmaxbillno.Text)
            cmd.ExecuteNonQuery()
        Next Counter

    End Sub
    Private Sub Button11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button11.Click
        ' As an owned form, the registration form stays above this form and is minimized along
        ' with it.
        Me.AddOwnedForm(registrationnewerp)
        registrationnewerp.Show()
        Try
            registrationnewerp.Button4.Show()
            registrationnewerp.Button3.Show()
            registrationnewerp.Button1.Hide()
            registrationnewerp.txttimeedit.Text = ""
            registrationnewerp.RadioButton5.Checked = True

            Dim ds As DataSet
            Dim adp As OleDb.OleDbDataAdapter
            Dim cb As OleDb.OleDbCommandBuilder
            Dim sql As String
            ds = New DataSet
            ' Val turns the text boxes into numbers before they are joined into the SQL, so "12A"
            ' becomes 12 and empty text becomes 0.
            sql = "select * from registration where regid=" & Val(txtregno.Text) & " and regbillno=" & Val(txtregmaxbillno.Text) & ""
            adp = New OleDbDataAdapter(sql, cnt)
            cb = New OleDb.OleDbCommandBuilder(adp)
            adp.Fill(ds, "registration")
            ' Columns are read by position, so this mapping depends on the registration table's
            ' column order; some indexes are skipped. If no row matches, Rows(0) throws, the Catch
            ' shows the message, and any fields already set stay filled.
            registrationnewerp.cmbondnewgroup.Text = ds.Tables(0).Rows(0).Item(0)
            registrationnewerp.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(1)
            registrationnewerp.txtregno.Text = ds.Tables(0).Rows(0).Item(2)
            registrationnewerp.cmbbarcodeserach.Text = ds.Tables(0).Rows(0).Item(2)
            registrationnewerp.cmbrefby.Text = ds.Tables(0).Rows(0).Item(3)
            registrationnewerp.cmbcatogryofpatient.Text = ds.Tables(0).Rows(0).Item(4)
            registrationnewerp.txtname.Text = ds.Tables(0).Rows(0).Item(5)
            registrationnewerp.cmbselectrelation.Text = ds.Tables(0).Rows(0).Item(6)
            registrationnewerp.txtnameofrelation.Text = ds.Tables(0).Rows(0).Item(7)
            registrationnewerp.txtaddress1.Text = ds.Tables(0).Rows(0).Item(8)
            registrationnewerp.txtaddress2.Text = ds.Tables(0).Rows(0).Item(9)
            registrationnewerp.txtcity.Text = ds.Tables(0).Rows(0).Item(10)
            registrationnewerp.txtstate.Text = ds.Tables(0).Rows(0).Item(11)
            registrationnewerp.txtmob1.Text = ds.Tables(0).Rows(0).Item(12)
            registrationnewerp.txtyearmode.Text = ds.Tables(0).Rows(0).Item(13)
            registrationnewerp.cmboccupation.Text = ds.Tables(0).Rows(0).Item(14)
            registrationnewerp.txtyear.Text = ds.Tables(0).Rows(0).Item(16)
            registrationnewerp.cmbgender.Text = ds.Tables(0).Rows(0).Item(17)
            registrationnewerp.txtheight.Text = ds.Tables(0).Rows(0).Item(18)
            registrationnewerp.txtweight.Text = ds.Tables(0).Rows(0).Item(19)
            registrationnewerp.txtremarks.Text = ds.Tables(0).Rows(0).Item(20)
            registrationnewerp.txtpaidfee.Text = ds.Tables(0).Rows(0).Item(21)
            registrationnewerp.txtrefroomno.Text = ds.Tables(0).Rows(0).Item(22)
            registrationnewerp.cmbdiagnosis.Text = ds.Tables(0).Rows(0).Item(23)
            registrationnewerp.cmbconsltantby.Text = ds.Tables(0).Rows(0).Item(24)
            registrationnewerp.cmbpatienttype.Text = ds.Tables(0).Rows(0).Item(25)
            registrationnewerp.txtbarcode.Text = ds.Tables(0).Rows(0).Item(26)
            registrationnewerp.txtno.Text = ds.Tables(0).Rows(0).Item(27)
            registrationnewerp.cmbmarotalstatus.Text = ds.Tables(0).Rows(0).Item(28)
            registrationnewerp.lblusermake.Text = ds.Tables(0).Rows(0).Item(29)
            registrationnewerp.txttimeedit.Text = ds.Tables(0).Rows(0).Item(30)
            registrationnewerp.txtspo2.Text = ds.Tables(0).Rows(0).Item(31)
            registrationnewerp.txtprbpm.Text = ds.Tables(0).Rows(0).Item(32)
            registrationnewerp.txtmanualregno.Text = ds.Tables(0).Rows(0).Item(36)
            registrationnewerp.txtcashpay.Text = ds.Tables(0).Rows(0).Item(37)
            registrationnewerp.txtotherpay.Text = ds.Tables(0).Rows(0).Item(38)
            registrationnewerp.cmbbank.Text = ds.Tables(0).Rows(0).Item(39)
            registrationnewerp.txtchddno.Text = ds.Tables(0).Rows(0).Item(40)
            registrationnewerp.txtbillno.Text = ds.Tables(0).Rows(0).Item(41)

            registrationnewerp.txtrighteye.Text = ds.Tables(0).Rows(0).Item(45)
            registrationnewerp.txtlefteye.Text = ds.Tables(0).Rows(0).Item(46)
            registrationnewerp.txtdiscountamt.Text = ds.Tables(0).Rows(0).Item(47)
            registrationnewerp.txtdisper.Text = ds.Tables(0).Rows(0).Item(48)
            ' The edit-time picker is loaded from the same column 30 as txttimeedit.
            registrationnewerp.DateTimePicker4edittime.Text = ds.Tables(0).Rows(0).Item(30)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            ' Starting at 0 means the fee shows 0 when no feesetup row matches the patient type.
            registrationnewerp.txtviewfee.Text = 0

            cmd = New OleDbCommand("select feeamt from feesetup where nameoffee=?", cnt)
            cmd.Parameters.AddWithValue("@nameoffee", registrationnewerp.cmbpatienttype.Text)
            reader = cmd.ExecuteReader()

            Do While reader.Read() = True
                ' If several rows match, the last one read wins. Math.Round to 0 places rounds
                ' half to even, so 250.5 gives 250 and 250.6 gives 251.
                registrationnewerp.txtviewfee.Text = System.Math.Round(reader(0), 0)

            Loop

            reader.Close()

            Exit Sub

        Catch ex As Exception
            ' The reader is closed on failure too, so later commands on the shared connection can
            ' open their own readers.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button12_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' A receipt needs the IPD service grid to hold at least one row.
        If Me.DataGridView1ipd.Rows.Count = 0 Then
            MsgBox("< Please Before Created Patient IPD Then Click Receipt >")
        ElseIf Me.DataGridView4.CurrentRow Is Nothing OrElse Me.DataGridView4.CurrentRow.Cells(6).Value = "IPD NO ANY" Then
            MsgBox("< Sorry No Update ")
        Else
            ' The update and delete buttons are shown and OK is hidden, which puts the receipt
            ' form in edit mode for the selected row.
            Me.AddOwnedForm(receiptentrypathoerp)
            receiptentrypathoerp.Show()
            receiptentrypathoerp.btnupdate.Show()
            receiptentrypathoerp.btndelete.Show()
            receiptentrypathoerp.btnok.Hide()

            receiptentrypathoerp.txtregno.Text = Me.txtregno.Text
            receiptentrypathoerp.txtpateintname.Text = Me.txtname.Text
            receiptentrypathoerp.txtaddress1.Text = Me.txtaddress.Text
            receiptentrypathoerp.txtmob1.Text = Me.txtmobileno.Text
            ' This dues value is replaced further down by cell 2 of the selected row, which is
            ' what the amount box ends up showing.
            receiptentrypathoerp.txtamount.Text = Me.txtdues.Text
            receiptentrypathoerp.Label9.Text = "Receipt"

            receiptentrypathoerp.txtregno.Enabled = False
            ' The adjust number is copied from the registration number set just above.
            receiptentrypathoerp.txtadjustno.Text = receiptentrypathoerp.txtregno.Text
            receiptentrypathoerp.txtmaxbillno.Text = Me.txtregmaxbillno.Text
            receiptentrypathoerp.txtregnognomanual.Text = Me.txtmanualregno.Text
            ' Cells 0 to 3 of the selected receipt row give the entry number, date, amount and
            ' cash or credit mode. The amount also fills the net received box.
            receiptentrypathoerp.txtentryno.Text = Me.DataGridView4.CurrentRow.Cells(0).Value
            receiptentrypathoerp.DateTimePicker1from.Text = Me.DataGridView4.CurrentRow.Cells(1).Value
            receiptentrypathoerp.txtamount.Text = Me.DataGridView4.CurrentRow.Cells(2).Value
            receiptentrypathoerp.txtnetrecamt.Text = Me.DataGridView4.CurrentRow.Cells(2).Value
            receiptentrypathoerp.cmbcashcredit.Text = Me.DataGridView4.CurrentRow.Cells(3).Value
            ' Focus moves to the amount box so the user can edit it straight away.
            receiptentrypathoerp.txtamount.Select()
        End If
    End Sub
End Class
