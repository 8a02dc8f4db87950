' Lets a user renumber an existing sale bill, for wholesale or retail, and reopen a stored
' purchase entry in one of two purchase entry forms. On load, the combo boxes are filled with
' entry numbers and invoice series names. Picking an entry shows its series, account, net amount
' and date in Label6 to Label9. The replace buttons first check that the new number is free, then
' rewrite the header and detail rows. Every handler reuses the same cmd and reader variables and
' the connection cnt, so each reader is closed before the next command runs.
Imports System
Imports System.Data
Imports System.Data.OleDb

Public Class billreplacesale

    ''' <summary>
    ''' Fills the wholesale lists first, then the retail ones, so every combo box has its items
    ''' before the user can pick anything.
    ''' </summary>
    Private Sub billreplace_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call billreplacewhosalepakka()
        Call billreplaceretailpakk()

    End Sub
    ''' <summary>
    ''' Newest entry numbers come first because of the descending order. The two queries sit in
    ''' separate Try blocks, so if the entry list fails, the series list still loads.
    ''' </summary>
    Sub billreplacewhosalepakka()
        Try
            cmd = New OleDbCommand("select distinct entryno from saleentrywho order by entryno desc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' DISTINCT lists an entry number once, even when several saleentrywho rows share
                ' it.
                cmboldinvno.Items.Add(reader.Item(0))
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            ' The same invno series names also fill cmbseriesname in billreplaceretailpakk, so
            ' both combo boxes offer an identical list.
            cmd = New OleDbCommand("select invname from invno", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbseriesretail.Items.Add(reader.Item(0))
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Does the same work as billreplacewhosalepakka, but reads from saleentry for the retail side
    ''' and fills cmbinvnoretail and cmbseriesname.
    ''' </summary>
    Sub billreplaceretailpakk()
        Try
            cmd = New OleDbCommand("select distinct entryno from saleentry order by entryno desc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbinvnoretail.Items.Add(reader.Item(0))
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            cmd = New OleDbCommand("select invname from invno", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbseriesname.Items.Add(reader.Item(0))
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Shows a summary of the wholesale sale picked in cmbpurentryno. The same entry number is
    ''' later used by Button1 to load a purchase entry.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpurentryno.SelectedIndexChanged
        Try
            ' The labels are reset to "-" first, so when no row matches, the user sees dashes
            ' instead of the previous entry's values.
            Label6.Text = "-"
            Label7.Text = "-"
            Label8.Text = "-"
            Label9.Text = "-"
            cmd = New OleDbCommand("select invseries,accountname,netamt,invdate from saleentrywho where entryno=?", cnt)
            ' Val reads the leading number from the text, for example "105" becomes 105. Empty or
            ' non-numeric text becomes 0, which leaves the dashes shown unless a row has entry
            ' number 0.
            cmd.Parameters.AddWithValue("@entryno", Val(cmbpurentryno.Text))
            reader = cmd.ExecuteReader
            ' If several rows share the entry number, each pass overwrites the labels, so the last
            ' row read is the one shown.
            While reader.Read
                Label6.Text = reader.Item(0)
                Label7.Text = reader.Item(1)
                Label8.Text = reader.Item(2)
                Label9.Text = reader.Item(3)
            End While
            reader.Close()
        Catch ex As Exception
            ' Closes a reader left open by the failure, so the next command on cnt can still open
            ' its own reader.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the purchaseentry header and its detail lines for the number in cmbpurentryno into
    ''' the purchaseentryestimate form. The form is then set to save them as a new record.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        AddOwnedForm(purchaseentryestimate)
        purchaseentryestimate.Show()
        Dim cb As OleDbCommandBuilder
        Dim da As OleDbDataAdapter
        Dim ds As DataSet
        Dim sql As String
        Try
            ds = New DataSet
            ' Val turns the entry number into a number before it is joined into the query, so text
            ' such as "12abc" becomes entryno=12.
            sql = "select * from purchaseentry where entryno=" & Val(cmbpurentryno.Text) & ""
            da = New OleDbDataAdapter(sql, cnt)
            cb = New OleDbCommandBuilder(da)
            da.Fill(ds, "purchaseentry")
            ' Rows(0) throws when no purchaseentry row matches. The catch then shows the message,
            ' and none of the form's fields have been set yet. Column 0 fills both the entry
            ' number box and the auto invoice box, and column 1 is not copied.
            purchaseentryestimate.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
            purchaseentryestimate.txtinvnoauoto.Text = ds.Tables(0).Rows(0).Item(0)
            purchaseentryestimate.txtinvnoparty.Text = ds.Tables(0).Rows(0).Item(2)
            purchaseentryestimate.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(3)
            purchaseentryestimate.txttime.Text = ds.Tables(0).Rows(0).Item(4)
            purchaseentryestimate.txtname.Text = ds.Tables(0).Rows(0).Item(5)
            purchaseentryestimate.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
            purchaseentryestimate.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
            purchaseentryestimate.txtmobno.Text = ds.Tables(0).Rows(0).Item(8)
            purchaseentryestimate.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
            purchaseentryestimate.txtnotes.Text = ds.Tables(0).Rows(0).Item(10)
            purchaseentryestimate.txtamt.Text = ds.Tables(0).Rows(0).Item(11)
            purchaseentryestimate.txtdis.Text = ds.Tables(0).Rows(0).Item(12)
            purchaseentryestimate.txttax.Text = ds.Tables(0).Rows(0).Item(13)
            purchaseentryestimate.txtadj.Text = ds.Tables(0).Rows(0).Item(14)
            purchaseentryestimate.txtfrieghtamt.Text = ds.Tables(0).Rows(0).Item(15)
            purchaseentryestimate.txtcashdisper.Text = ds.Tables(0).Rows(0).Item(16)
            purchaseentryestimate.txtcashdisamt.Text = ds.Tables(0).Rows(0).Item(17)
            purchaseentryestimate.txtrounded.Text = ds.Tables(0).Rows(0).Item(18)
            purchaseentryestimate.txtnetamt.Text = ds.Tables(0).Rows(0).Item(19)
            purchaseentryestimate.txtreceiveamt.Text = ds.Tables(0).Rows(0).Item(20)
            purchaseentryestimate.cmbinvmode.Text = ds.Tables(0).Rows(0).Item(21)
            ' The grid is cleared first, so lines from an entry loaded earlier do not mix with
            ' this entry's lines.
            purchaseentryestimate.DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select * from purchaseentrydetail where entryno=" & Val(cmbpurentryno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' The 28 values follow the grid's column order, not the table's. For example, the
                ' ninth cell takes column 12, the tenth takes column 9, and column 0 goes to the
                ' 24th cell. If either the grid columns or this list changes, the other must
                ' change with it.
                Dim datarow As Object() = {reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), reader.Item(29), reader.Item(30), reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(31)}
                purchaseentryestimate.DataGridView1.Rows.Add(datarow)
            Loop
            reader.Close()
            purchaseentryestimate.Show()
            ' Shows the save button, ticks CheckBox1 and hides the update and delete buttons, so
            ' the loaded data can only be saved.
            purchaseentryestimate.Button1save.Show()
            purchaseentryestimate.CheckBox1.Checked = True
            purchaseentryestimate.Label17.Text = "Save"
            purchaseentryestimate.Button2update.Hide()
            purchaseentryestimate.btndel.Hide()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the summary of the entry picked in cmbstockinentryno, read from saleentrywhoest rather
    ''' than saleentrywho. Like the other summary handlers, it resets Label6 to Label9 first.
    ''' </summary>
    Private Sub cmbstockinentryno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbstockinentryno.SelectedIndexChanged
        Try
            Label6.Text = "-"
            Label7.Text = "-"
            Label8.Text = "-"
            Label9.Text = "-"
            cmd = New OleDbCommand("select invseries,accountname,netamt,invdate from saleentrywhoest where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@entryno", Val(cmbstockinentryno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                Label6.Text = reader.Item(0)
                Label7.Text = reader.Item(1)
                Label8.Text = reader.Item(2)
                Label9.Text = reader.Item(3)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Works like Button1_Click but fills the purchaseentry form, using the number in
    ''' cmbstockinentryno.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            AddOwnedForm(purchaseentry)
            purchaseentry.Show()
            Dim cb As OleDbCommandBuilder
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            Dim sql As String
            ds = New DataSet
            sql = "select * from purchaseentry where entryno=" & Val(cmbstockinentryno.Text) & ""
            da = New OleDbDataAdapter(sql, cnt)
            cb = New OleDbCommandBuilder(da)
            da.Fill(ds, "purchaseentry")
            ' The header mapping matches Button1_Click up to column 21. After that, columns 31 to
            ' 36 fill the extra tax, entry date, manual invoice amount, calculated amount and TCS
            ' fields that only this form has.
            purchaseentry.txtentryno.Text = ds.Tables(0).Rows(0).Item(0)
            purchaseentry.txtinvnoauoto.Text = ds.Tables(0).Rows(0).Item(0)
            purchaseentry.txtinvnoparty.Text = ds.Tables(0).Rows(0).Item(2)
            purchaseentry.DATETIMEPIKERreg.Text = ds.Tables(0).Rows(0).Item(3)
            purchaseentry.txttime.Text = ds.Tables(0).Rows(0).Item(4)
            purchaseentry.txtname.Text = ds.Tables(0).Rows(0).Item(5)
            purchaseentry.txtaddress1.Text = ds.Tables(0).Rows(0).Item(6)
            purchaseentry.txtaddress2.Text = ds.Tables(0).Rows(0).Item(7)
            purchaseentry.txtmobno.Text = ds.Tables(0).Rows(0).Item(8)
            purchaseentry.cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
            purchaseentry.txtnotes.Text = ds.Tables(0).Rows(0).Item(10)
            purchaseentry.txtamt.Text = ds.Tables(0).Rows(0).Item(11)
            purchaseentry.txtdis.Text = ds.Tables(0).Rows(0).Item(12)
            purchaseentry.txttax.Text = ds.Tables(0).Rows(0).Item(13)
            purchaseentry.txtadj.Text = ds.Tables(0).Rows(0).Item(14)
            purchaseentry.txtfrieghtamt.Text = ds.Tables(0).Rows(0).Item(15)
            purchaseentry.txtcashdisper.Text = ds.Tables(0).Rows(0).Item(16)
            purchaseentry.txtcashdisamt.Text = ds.Tables(0).Rows(0).Item(17)
            purchaseentry.txtrounded.Text = ds.Tables(0).Rows(0).Item(18)
            purchaseentry.txtnetamt.Text = ds.Tables(0).Rows(0).Item(19)
            purchaseentry.txtreceiveamt.Text = ds.Tables(0).Rows(0).Item(20)
            purchaseentry.cmbinvmode.Text = ds.Tables(0).Rows(0).Item(21)
            purchaseentry.txtmanualgattaxentry.Text = ds.Tables(0).Rows(0).Item(31)
            purchaseentry.DateTimePicker2entrydate.Text = ds.Tables(0).Rows(0).Item(32)
            purchaseentry.txtinvoiceamtmanual.Text = ds.Tables(0).Rows(0).Item(33)
            purchaseentry.txtamountcalculate.Text = ds.Tables(0).Rows(0).Item(34)
            purchaseentry.txttcsper.Text = ds.Tables(0).Rows(0).Item(35)
            purchaseentry.txttcsamt.Text = ds.Tables(0).Rows(0).Item(36)
            purchaseentry.DataGridView1.Rows.Clear()
            cmd = New OleDbCommand("select * from purchaseentrydetail where entryno=" & Val(cmbstockinentryno.Text) & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                ' Uses the same 28-value ordering as Button1_Click, so the two forms' grids must
                ' keep the same column layout.
                Dim datarow As Object() = {reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), reader.Item(29), reader.Item(30), reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(31)}
                purchaseentry.DataGridView1.Rows.Add(datarow)
            Loop
            reader.Close()
            ' Shows Button1, sets Label17 to "Save" and hides Button2 on the purchaseentry form.
            purchaseentry.Button1.Show()
            purchaseentry.Label17.Text = "Save"
            purchaseentry.Button2.Hide()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking Label12 does nothing.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click

    End Sub

    ''' <summary>
    ''' Moves a wholesale sale from the entry number in cmboldinvno to the one typed in txtnewinvno,
    ''' and applies the series chosen in cmbseriesname.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' A single row already using the new number is enough to refuse. The loop body then
            ' closes the reader and leaves before any update runs.
            cmd = New OleDbCommand("select invno from saleentrywho where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@entryno", Val(txtnewinvno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                MsgBox("SORRY NO REPLACE INVOICE NO ALL READY INVOICE NO GENERATED")
                reader.Close()
                cmbseriesname.Select()
                Exit Sub
            End While
            reader.Close()
            ' The series must be updated while the row still has its old entry number. If this ran
            ' after the renumbering, its WHERE clause would match nothing.
            cmd = New OleDbCommand("update saleentrywho set invseries=? where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@invseries", cmbseriesname.Text)
            cmd.Parameters.AddWithValue("@entryno", Val(cmboldinvno.Text))
            ' Each ExecuteNonQuery runs on its own, so if a later statement throws, the earlier
            ' updates stay applied and the catch only shows the message.
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentrywho set entryno=? where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@newentryno", Val(txtnewinvno.Text))
            cmd.Parameters.AddWithValue("@entryno", Val(cmboldinvno.Text))
            cmd.ExecuteNonQuery()
            ' Moves the detail lines to the new number so they stay with their header. Lines left
            ' on the old number would no longer match the renumbered bill.
            cmd = New OleDbCommand("update salewhosaledetail set entryno=? where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@newentryno", Val(txtnewinvno.Text))
            cmd.Parameters.AddWithValue("@entryno", Val(cmboldinvno.Text))
            cmd.ExecuteNonQuery()
            MsgBox(" SALE BILL REPLACE SUCCESS")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Besides filling the summary labels, copies the entry's current series into cmbseriesname. A
    ''' replace then keeps that series unless the user picks another.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmboldinvno.SelectedIndexChanged
        Try
            Label6.Text = "-"
            Label7.Text = "-"
            Label8.Text = "-"
            Label9.Text = "-"
            cmd = New OleDbCommand("select invseries,accountname,netamt,invdate from saleentrywho where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@entryno", Val(cmboldinvno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                Label6.Text = reader.Item(0)
                Label7.Text = reader.Item(1)
                Label8.Text = reader.Item(2)
                Label9.Text = reader.Item(3)
                cmbseriesname.Text = Label6.Text
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Does the retail version of Button3_Click on saleentry and saleentrydetail. It also rebuilds
    ''' the stored invoice number from the series and the new number.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            cmd = New OleDbCommand("select invno from saleentry where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@entryno", Val(txtnewinvnoretail.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                MsgBox("SORRY NO REPLACE INVOICE NO ALL READY INVOICE NO GENERATED")
                reader.Close()
                cmbseriesname.Select()
                Exit Sub
            End While
            reader.Close()

            ' This runs before the renumbering for the same reason as in Button3_Click: it finds
            ' the row by its old entry number.
            cmd = New OleDbCommand("update saleentry set invseries=? where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@invseries", cmbseriesretail.Text)
            cmd.Parameters.AddWithValue("@entryno", Val(cmbinvnoretail.Text))
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("update saleentry set entryno=?,invno=? where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@newentryno", Val(txtnewinvnoretail.Text))
            ' The invoice number is the series text joined directly to the raw typed number. For
            ' example, series "A" with "025" gives invno "A025", while entryno becomes 25 because
            ' it goes through Val.
            cmd.Parameters.AddWithValue("@invno", cmbseriesretail.Text & "" & txtnewinvnoretail.Text)
            cmd.Parameters.AddWithValue("@entryno", Val(cmbinvnoretail.Text))
            cmd.ExecuteNonQuery()
            ' The detail rows get both the new number and the series, so they match the header
            ' updated just before.
            cmd = New OleDbCommand("update saleentrydetail set entryno=?,seriesname=? where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@newentryno", Val(txtnewinvnoretail.Text))
            cmd.Parameters.AddWithValue("@seriesname", cmbseriesretail.Text)
            cmd.Parameters.AddWithValue("@entryno", Val(cmbinvnoretail.Text))
            cmd.ExecuteNonQuery()
            MsgBox(" SALE BILL REPLACE SUCCESS")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the summary labels for the retail entry picked in cmbinvnoretail. It also copies the
    ''' entry's series into cmbseriesretail, which Button4_Click writes back.
    ''' </summary>
    Private Sub cmbinvnoretail_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbinvnoretail.SelectedIndexChanged
        Try
            Label6.Text = "-"
            Label7.Text = "-"
            Label8.Text = "-"
            Label9.Text = "-"
            cmd = New OleDbCommand("select invseries,accountname,netamt,invdate from saleentry where entryno=?", cnt)
            cmd.Parameters.AddWithValue("@entryno", Val(cmbinvnoretail.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                Label6.Text = reader.Item(0)
                Label7.Text = reader.Item(1)
                Label8.Text = reader.Item(2)
                Label9.Text = reader.Item(3)
                cmbseriesretail.Text = Label6.Text
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
