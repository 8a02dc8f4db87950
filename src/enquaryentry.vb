' Records customer enquiries in the enqueryentry table through the OleDb objects cmd, reader and
' cnt. On load it proposes the next entry number. Ticking CheckBox1 lets the user pick an existing
' number, which hides Button4 and shows Button2 and btndel. Button4 asks for confirmation,
' recomputes the number, inserts eleven form values, clears some fields and advances the number.
Imports System.Data.OleDb
Public Class enquaryentry

    Private Sub enquaryentry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cmbentryno.Enabled = False
        Button2.Hide()
        btndel.Hide()
        ' On an empty table max() returns NULL and NULL+1 stays NULL, so the loop falls back to 1;
        ' a stored maximum of 7 yields 8.
        cmd = New OleDb.OleDbCommand("select max(entryno)+1 from enqueryentry", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader.Item(0)) Then
                cmbentryno.Text = 1
            Else
                cmbentryno.Text = reader.Item(0)
            End If
        End While
        reader.Close()

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            cmbentryno.Enabled = True
            cmbentryno.Select()
        Else
            cmbentryno.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Choosing an existing entry number hides the save button (Button4) and shows Button2 and
    ''' btndel instead.
    ''' </summary>
    Private Sub cmbentryno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbentryno.SelectedIndexChanged
        Button2.Show()
        btndel.Show()
        Button4.Hide()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If MsgBox("DO YOU WANT TO SAVE", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            ' The number is queried again just before the insert, so rows saved since the form
            ' loaded are taken into account.
            cmd = New OleDb.OleDbCommand("select max(entryno)+1 from enqueryentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                If IsDBNull(reader.Item(0)) Then
                    cmbentryno.Text = 1
                Else
                    cmbentryno.Text = reader.Item(0)
                End If
            End While
            reader.Close()

            ' OleDb binds "?" placeholders by position, not by name, so the eleven AddWithValue
            ' calls must stay in the table's column order.
            cmd = New OleDb.OleDbCommand("insert into enqueryentry values(?,?,?,?,?,?,?,?,?,?,? )", cnt)
            cmd.Parameters.AddWithValue("@p1", cmbentryno.Text)
            cmd.Parameters.AddWithValue("@p2", DATETIMEPIKERreg.Text)
            cmd.Parameters.AddWithValue("@p3", DateTimePicker1time.Text)
            cmd.Parameters.AddWithValue("@p4", txtname.Text)
            cmd.Parameters.AddWithValue("@p5", txtcustmermob.Text)
            cmd.Parameters.AddWithValue("@p6", RichTextBox1enquery.Text)
            cmd.Parameters.AddWithValue("@p7", RichTextBox2custoemraddress.Text)
            cmd.Parameters.AddWithValue("@p8", txtcity.Text)
            cmd.Parameters.AddWithValue("@p9", RichTextBox3item.Text)
            cmd.Parameters.AddWithValue("@p10", DateTimePicker2nextvisit.Text)
            cmd.Parameters.AddWithValue("@p11", cmbpersonname.Text)
            cmd.ExecuteNonQuery()

            RichTextBox1enquery.Text = "N"
            RichTextBox2custoemraddress.Text = "N"
            RichTextBox3item.Text = "N"
            RichTextBox3item.Text = "N"
            txtitemname.Text = ""
            txtcustmermob.Text = ""
            cmbpersonname.Text = "Select"
            txtitemname.Text = ""

            ' Shows the number after the one just saved, so 8 becomes 9; Val turns non-numeric
            ' text into 0.
            cmbentryno.Text = Val(cmbentryno.Text) + 1
            DATETIMEPIKERreg.Select()

            MsgBox("<---- Success ---->")
        End If
    End Sub
End Class
