Imports System.Data.OleDb
''' <summary>
''' Eye OPD registration: the registration register opens a registration in it.
''' A new patient takes the next regid and regbillno; registrationreporteye lists the rows (date,
''' reg no, bill no, patient no, name, group, age, sex, paid fee, cabin, mobile, address). For an
''' update or delete the register lists the patient's visits in DataGridView3; clicking one loads it.
''' </summary>
Public Class registrationentryeye

    Private Sub registrationentryeye_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnpritonly.Hide()
        cmbsex.Items.Clear()
        cmbsex.Items.AddRange({"MALE", "FEMALE", "OTHER"})
        cmbgroup.Items.Clear()
        cmbgroup.Items.AddRange({"NEW", "OLD"})
        Try
            cmbrefby.Items.Clear()
            cmd = New OleDbCommand("select doctorname from doctornameentry order by doctorname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbrefby.Items.Add(reader(0))
            End While
            reader.Close()
            cmbpatienttype.Items.Clear()
            cmd = New OleDbCommand("select roomname from roomname order by roomname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbpatienttype.Items.Add(reader(0))
            End While
            reader.Close()
            registrationclear()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub registrationclear()
        DateTimePicker1reg.Value = Now
        txtname.Text = ""
        txtage.Text = ""
        txtmob1.Text = ""
        txtaddress1.Text = ""
        cmbgroup.Text = "NEW"
        txtviewfee.Text = 0
        txtpaidfee.Text = 0
        cmd = New OleDbCommand("select max(regid)+1,max(regbillno)+1 from registration", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            txtregid.Text = If(IsDBNull(reader(0)), 1, reader(0))
            txtregbillno.Text = If(IsDBNull(reader(1)), 1, reader(1))
        End While
        reader.Close()
        txtname.Select()
    End Sub

    ' The registration's values after regid and regbillno, in the order both the insert and the
    ' update give them. The fee not paid stays as the balance.
    Sub registrationvalues()
        cmd.Parameters.AddWithValue("?", DateTimePicker1reg.Value.Date)
        cmd.Parameters.AddWithValue("?", Val(txtregid.Text))
        cmd.Parameters.AddWithValue("?", txtname.Text)
        cmd.Parameters.AddWithValue("?", cmbgroup.Text)
        cmd.Parameters.AddWithValue("?", txtage.Text)
        cmd.Parameters.AddWithValue("?", cmbsex.Text)
        cmd.Parameters.AddWithValue("?", txtmob1.Text)
        cmd.Parameters.AddWithValue("?", txtaddress1.Text)
        cmd.Parameters.AddWithValue("?", cmbrefby.Text)
        cmd.Parameters.AddWithValue("?", cmbpatienttype.Text)
        cmd.Parameters.AddWithValue("?", Val(txtviewfee.Text))
        cmd.Parameters.AddWithValue("?", Val(txtpaidfee.Text))
        cmd.Parameters.AddWithValue("?", Val(txtpaidfee.Text))
        cmd.Parameters.AddWithValue("?", Val(txtviewfee.Text) - Val(txtpaidfee.Text))
        cmd.Parameters.AddWithValue("?", login.txtuserid.Text)
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        If txtname.Text = "" Then
            MsgBox("< Please Enter Patient Name >")
            txtname.Select()
            Exit Sub
        End If
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDbCommand("insert into registration (regid,regbillno,regdate,patientno,namepatient,[group],age,sex,mob1,address1,refby,patienttype,viewfee,paidfee,cashreceive,balanceamt,username,otherreceive,disamt,disper,agemonth,ageday,entrytime,dateofbirth,consltant,barcodeno,manualregno) values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,0,0,0,0,0,?,?,?,'','')", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtregid.Text))
                cmd.Parameters.AddWithValue("?", Val(txtregbillno.Text))
                registrationvalues()
                cmd.Parameters.AddWithValue("?", Now.ToString("hh:mm:ss tt"))
                ' Date of birth from the age and the doctor as consultant, as the registration
                ' and prescription screens save them; no barcode or manual reg no here.
                cmd.Parameters.AddWithValue("?", DateTimePicker1reg.Value.Date.AddYears(-Val(txtage.Text)))
                cmd.Parameters.AddWithValue("?", cmbrefby.Text)
                cmd.ExecuteNonQuery()
                registrationclear()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub DataGridView3_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        If e.RowIndex < 0 Then Exit Sub
        Try
            cmd = New OleDbCommand("select regid,regbillno,regdate,namepatient,[group],age,sex,mob1,address1,refby,patienttype,viewfee,paidfee from registration where regid=? and regbillno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(DataGridView3.Rows(e.RowIndex).Cells(1).Value))
            cmd.Parameters.AddWithValue("?", Val(DataGridView3.Rows(e.RowIndex).Cells(2).Value))
            reader = cmd.ExecuteReader
            While reader.Read
                txtregid.Text = reader(0)
                txtregbillno.Text = reader(1)
                DateTimePicker1reg.Value = reader(2)
                txtname.Text = reader(3) & ""
                cmbgroup.Text = reader(4) & ""
                txtage.Text = reader(5) & ""
                cmbsex.Text = reader(6) & ""
                txtmob1.Text = reader(7) & ""
                txtaddress1.Text = reader(8) & ""
                cmbrefby.Text = reader(9) & ""
                cmbpatienttype.Text = reader(10) & ""
                txtviewfee.Text = Val(reader(11) & "")
                txtpaidfee.Text = Val(reader(12) & "")
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnupdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnupdate.Click
        If MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDbCommand("update registration set regdate=?,patientno=?,namepatient=?,[group]=?,age=?,sex=?,mob1=?,address1=?,refby=?,patienttype=?,viewfee=?,paidfee=?,cashreceive=?,balanceamt=?,username=? where regid=? and regbillno=?", cnt)
                registrationvalues()
                cmd.Parameters.AddWithValue("?", Val(txtregid.Text))
                cmd.Parameters.AddWithValue("?", Val(txtregbillno.Text))
                cmd.ExecuteNonQuery()
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub btnndel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnndel.Click
        If MsgBox("S U C C E S S - D E L E T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDbCommand("delete from registration where regid=? and regbillno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtregid.Text))
                cmd.Parameters.AddWithValue("?", Val(txtregbillno.Text))
                cmd.ExecuteNonQuery()
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
