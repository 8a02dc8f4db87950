' Loads a saved sample entry back into the form for editing and keeps a few fields in sync. When
' CheckBox6 is ticked, the entry-number combo is shown. Picking a number there reads the header
' row from sampleentry into the patient and payment fields, and the detail rows from sampledetails
' into DataGridView1username. Both queries run on the connection cnt and reuse the form-level cmd
' and reader.
Imports System.Data.OleDb
Imports Microsoft.Win32
Partial Public Class labreportingquickerpnew
    Inherits System.Windows.Forms.Form

    Private Sub cmbtitle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtitle.SelectedIndexChanged
        ' Sets gender from a recognised title; any other title leaves gender as it was.
        If cmbtitle.Text = "Mr" Or cmbtitle.Text = "Dr." Or cmbtitle.Text = "Md." Then
            cmbgender.Text = "MALE"
        End If
        ' The female titles share none of the male ones, so at most one of the two assignments
        ' runs.
        If cmbtitle.Text = "Miss" Or cmbtitle.Text = "Miss" Or cmbtitle.Text = "Ms" Or cmbtitle.Text = "Mrs" Then
            cmbgender.Text = "FEMALE"
        End If
    End Sub

    Private Sub cmbsamplebillno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbsampleentryno.SelectedIndexChanged
        ' Choosing an entry number does nothing unless edit mode is ticked.
        If CheckBox6.Checked = True Then
            DataGridView1testbooking.Hide()
            Try

                ' Swaps the form into edit mode: Button1 is hidden, and Button7 (which calls
                ' updatesamplesetup) and Button8 are shown.
                Button1.Hide()
                Button7.Show()
                Button8.Show()
                txtdisper.Enabled = False
                txtpaidamt.Enabled = False
                ' Payment boxes are zeroed first, then overwritten by the stored values read
                ' below.
                txtpaidamt.Text = 0
                txtcashpay.Text = 0
                txtotherpay.Text = 0
                ' Cleared so that picking another entry does not add rows to the old ones.
                DataGridView1username.Rows.Clear()
                DataGridView1username.Show()
                GroupBox6.Show()
                Dim ds_regbill As DataSet = New DataSet
                Dim qrystr_regbill As String = "select * from sampleentry where idno=?"
                Dim da_regbill As OleDbDataAdapter = New OleDbDataAdapter(qrystr_regbill, cnt)
                ' OleDb binds "?" markers by position, so the order of the parameters matters, not
                ' their names.
                da_regbill.SelectCommand.Parameters.AddWithValue("?", cmbsampleentryno.Text)
                Dim cb_regbill As OleDbCommandBuilder = New OleDbCommandBuilder(da_regbill)
                da_regbill.Fill(ds_regbill, "sampleentry")
                ' Fields are read by column number from the first matching row. If nothing
                ' matches, Rows(0) throws and the catch shows the message, which can leave some
                ' fields already filled.
                datetimepicker1estbooking.Text = ds_regbill.Tables(0).Rows(0).Item(1)
                txtpatientname.Text = ds_regbill.Tables(0).Rows(0).Item(2)
                txtage.Text = ds_regbill.Tables(0).Rows(0).Item(3)
                cmbyear.Text = ds_regbill.Tables(0).Rows(0).Item(4)
                cmbgender.Text = ds_regbill.Tables(0).Rows(0).Item(5)
                txtmobileno.Text = ds_regbill.Tables(0).Rows(0).Item(6)
                cmbtitle.Text = ds_regbill.Tables(0).Rows(0).Item(7)
                txtaddress1.Text = ds_regbill.Tables(0).Rows(0).Item(8)
                cmbrefby.Text = ds_regbill.Tables(0).Rows(0).Item(9)
                txtamount.Text = ds_regbill.Tables(0).Rows(0).Item(11)
                txtdisper.Text = ds_regbill.Tables(0).Rows(0).Item(12)
                txtdisamt.Text = ds_regbill.Tables(0).Rows(0).Item(13)
                txtnetamt.Text = ds_regbill.Tables(0).Rows(0).Item(14)
                txtpaidamt.Text = ds_regbill.Tables(0).Rows(0).Item(15)
                txtdue.Text = ds_regbill.Tables(0).Rows(0).Item(16)
                DateTimePicker1.Text = ds_regbill.Tables(0).Rows(0).Item(17)
                ' Puts the stored user name onto a label on another form.
                lanviniapathoerp.lblusernamepatho.Text = ds_regbill.Tables(0).Rows(0).Item(19)
                txtcashpay.Text = ds_regbill.Tables(0).Rows(0).Item(27)
                txtotherpay.Text = ds_regbill.Tables(0).Rows(0).Item(28)
                cmbotherpaytype.Text = ds_regbill.Tables(0).Rows(0).Item(29)
                cmd = New OleDbCommand("select * from sampledetails where idno=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbsampleentryno.Text)
                reader = cmd.ExecuteReader
                While reader.Read
                    ' Each grid row starts with "DEL", then holds detail columns 0–7, a literal 0
                    ' where column 8 would go, then columns 9 and 13.
                    DataGridView1username.Rows.Add("DEL", reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), 0, reader.Item(9), reader.Item(13))
                    ' Set on every pass, so the last detail row's values remain.
                    cmbregno.Text = reader.Item(7)
                    txtregmaxbillno.Text = reader.Item(13)
                End While
                reader.Close()
            Catch ex As Exception
                ' Closes the shared reader on failure, so it is not left open on cnt for later
                ' commands.
                If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        ' The entry-number combo is only reachable while edit mode is ticked.
        If CheckBox6.Checked = True Then
            cmbsampleentryno.Enabled = True
            cmbsampleentryno.Show()
        Else
            cmbsampleentryno.Enabled = False
            cmbsampleentryno.Hide()
        End If
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        updatesamplesetup()
    End Sub
End Class
