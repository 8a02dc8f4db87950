' Loads a saved sample entry back into the billing form while CheckBox6 is checked. Picking an
' entry number reads its header row from sampleentry, then its test lines from sampledetails,
' through the shared connection cnt. The values fill the form's text boxes and the username grid.
' CheckBox6 also controls whether the entry-number combo is shown, and Button7 then calls
' updatesamplesetup.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D.Matrix
Imports System.Drawing.Drawing2D
Partial Public Class labreportingquick
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox

    Private Sub cmbsamplebillno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The load runs only while CheckBox6 is checked, the same state that shows
        ' cmbsampleentryno.
        If CheckBox6.Checked = True Then
            Me.DataGridView1testbooking.Hide()
            Try

                ' These resets run before the query, so if the load throws, the payment boxes stay
                ' at 0 and the grid stays empty.
                Me.Button1.Hide()
                Me.Button7.Show()
                Me.Button8.Show()
                txtdisper.Enabled = 0
                txtpaidamt.Enabled = 0
                txtpaidamt.Text = 0
                txtcashpay.Text = 0
                txtotherpay.Text = 0
                Me.DataGridView1username.Rows.Clear()
                Me.DataGridView1username.Show()
                GroupBox6.Show()

                Dim ds As New DataSet
                Dim sql As String
                sql = "select * from sampleentry where idno=?"
                Dim da As New OleDb.OleDbDataAdapter(sql, cnt)
                ' OleDb placeholders are positional, so the single ? takes the typed entry number.
                da.SelectCommand.Parameters.AddWithValue("?", Me.cmbsampleentryno.Text)
                Dim builder As New OleDb.OleDbCommandBuilder(da)
                da.Fill(ds, "sampleentry")
                ' Fields are copied by column position, so reordering sampleentry columns shifts
                ' every mapping. When no row matches, Rows(0) throws and the Catch below shows the
                ' message.
                datetimepicker1estbooking.Text = ds.Tables(0).Rows(0).Item(1)
                txtpatientname.Text = ds.Tables(0).Rows(0).Item(2)
                txtage.Text = ds.Tables(0).Rows(0).Item(3)
                cmbyear.Text = ds.Tables(0).Rows(0).Item(4)
                cmbgender.Text = ds.Tables(0).Rows(0).Item(5)
                txtmobileno.Text = ds.Tables(0).Rows(0).Item(6)
                cmbtitle.Text = ds.Tables(0).Rows(0).Item(7)
                txtaddress1.Text = ds.Tables(0).Rows(0).Item(8)
                cmbrefby.Text = ds.Tables(0).Rows(0).Item(9)
                txtamount.Text = ds.Tables(0).Rows(0).Item(11)
                txtdisper.Text = ds.Tables(0).Rows(0).Item(12)
                txtdisamt.Text = ds.Tables(0).Rows(0).Item(13)
                txtnetamt.Text = ds.Tables(0).Rows(0).Item(14)
                txtpaidamt.Text = ds.Tables(0).Rows(0).Item(15)
                txtdue.Text = ds.Tables(0).Rows(0).Item(16)
                DateTimePicker1.Text = ds.Tables(0).Rows(0).Item(17)
                ' The stored user name is written onto the lanviniapathoerp form, not this one.
                My.Forms.lanviniapathoerp.lblusernamepatho.Text = ds.Tables(0).Rows(0).Item(19)
                txtcashpay.Text = ds.Tables(0).Rows(0).Item(27)
                txtotherpay.Text = ds.Tables(0).Rows(0).Item(28)
                cmbotherpaytype.Text = ds.Tables(0).Rows(0).Item(29)


                cmd = New OleDb.OleDbCommand("select * from sampledetails where idno=?", cnt)
                cmd.Parameters.AddWithValue("?", Me.cmbsampleentryno.Text)
                reader = cmd.ExecuteReader

                Try
                    While reader.Read
                        ' Each detail row becomes one grid row with "DEL" first, then reader
                        ' columns 0 to 7, a literal 0 in place of column 8, then columns 9 and 13.
                        DataGridView1username.Rows.Add("DEL", reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), 0, reader.Item(9), reader.Item(13))
                        ' After the loop, these boxes hold the last detail row's values.
                        cmbregno.Text = reader.Item(7)
                        txtregmaxbillno.Text = reader.Item(13)
                    End While
                Finally
                    ' Closing in Finally frees the shared reader even when adding a row fails.
                    reader.Close()
                End Try


            Catch ex As Exception
                MsgBox(ex.Message)

            End Try


        End If

    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If CheckBox6.Checked = True Then

            cmbsampleentryno.Enabled = True
            cmbsampleentryno.Show()
        Else

            ' When unchecked, the combo is hidden and disabled, so no entry can be picked.
            cmbsampleentryno.Enabled = False
            cmbsampleentryno.Hide()


        End If


    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Call updatesamplesetup()
    End Sub
End Class
