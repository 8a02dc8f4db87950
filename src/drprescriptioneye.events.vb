Imports System.Data.OleDb
Partial Public Class drprescriptioneye
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Savenew registers the new patient, Saveold keeps the patient looked up; both open the visit
    ''' row, and Button6 then writes the visit, its medicines and the eye prescription and prints.
    ''' </summary>
    Private Sub btnsavenew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsavenew.Click, btnsaveold.Click
        If txtname.Text = "" Then
            MsgBox("<-- please Enter Patient Name -->")
            txtname.Select()
            Exit Sub
        End If
        Try
            If sender Is btnsavenew Then
                cmd = New OleDbCommand("insert into registration (regdate,regid,titlename,namepatient,refby,nameofgroup,address1,city,mob1,age,sex,height,weight,spo2,prbpm,paidfee,username) values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                For Each value In {DATETIMEPIKERreg.Text, txtregno.Text, cmbtitle.Text, txtname.Text, cmbrefby.Text, txtnameofrelation.Text, txtaddress1.Text, txtcity.Text, txtmob1.Text, txtage.Text, cmbgender.Text, txtheight.Text, txtweight.Text, txtspo2.Text, txtprbpm.Text, txtpaidfee.Text, homepage.Label2user.Text}
                    cmd.Parameters.AddWithValue("?", value)
                Next
                cmd.ExecuteNonQuery()
            Else
                ' An old patient's visit takes the next visit number, as Button1 takes it.
                cmd = New OleDbCommand("select max(opdidno)+1 from opd", cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    If IsDBNull(reader(0)) Then txtentryno.Text = 1 Else txtentryno.Text = reader(0)
                End While
                reader.Close()
            End If
            cmd = New OleDbCommand("insert into opd (opdidno,idnumber) values (?,?)", cnt)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            cmd.Parameters.AddWithValue("?", txtregno.Text)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Button6_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Picking a visit number shows the visit, its patient, medicines and eye prescription, with
    ''' Button6 to save it again and Button5 to delete it, as the general prescription does.
    ''' </summary>
    Private Sub txtentryno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtentryno.SelectedIndexChanged
        Try
            btnsavenew.Hide()
            btnsaveold.Hide()
            Button5.Show()
            Button6.Show()
            cmd = New OleDbCommand("select idnumber,doctorremarks,clinicremarks,xrayeguccg,labteest,paidfee,h10,h11,h12 from opd where opdidno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                txtregno.Text = reader.Item(0) & ""
                txtco.Text = reader.Item(1) & ""
                txtho.Text = reader.Item(2) & ""
                txtgh.Text = reader.Item(3) & ""
                RichTextBox1.Text = reader.Item(4) & ""
                txtpaidfee.Text = reader.Item(5) & ""
                txtpg.Text = reader.Item(6) & ""
                txtvareleft.Text = reader.Item(7) & ""
                txtvaleright.Text = reader.Item(8) & ""
            End While
            reader.Close()
            ' The patient and the visit history, as Enter in the registration box loads them.
            txtregno_KeyDown(txtregno, New KeyEventArgs(Keys.Enter))
            DataGridView1diagnocis.Rows.Clear()
            cmd = New OleDbCommand("select * from opddetail where opdno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView1diagnocis.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), "Delete")
            End While
            reader.Close()
            DataGridView10.Rows.Clear()
            cmd = New OleDbCommand("select * from drprescriptioneye where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", txtentryno.Text)
            reader = cmd.ExecuteReader
            While reader.Read
                DataGridView10.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(9))
            End While
            reader.Close()
            DataGridView10.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
