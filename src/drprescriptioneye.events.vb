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
End Class
