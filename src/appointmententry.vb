Imports System.Data.OleDb
''' <summary>
''' Appointments: the appointmententry rows that appoimentreport lists (serialno first, then the
''' date and the fields in the order of its grid), deletes and opens here for an update (Button1
''' hidden, Button4 and Button3 shown). The menu opens it for a new appointment.
''' </summary>
Public Class appointmententry

    Private Sub appointmententry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmbselectdoct.Items.Clear()
            cmd = New OleDbCommand("select doctorname from doctornameentry order by doctorname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbselectdoct.Items.Add(reader(0))
            End While
            reader.Close()
            appointmentnext()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub appointmentnext()
        txtaccountname.Text = ""
        txtmob1.Text = ""
        txtremarks.Text = ""
        cmd = New OleDbCommand("select max(serialno)+1 from appointmententry", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                txtidno.Text = 1
            Else
                txtidno.Text = reader(0)
            End If
        End While
        reader.Close()
        txtaccountname.Select()
    End Sub

    ' The values after serialno, in the order both the insert and the update give them.
    Sub appointmentvalues()
        cmd.Parameters.AddWithValue("?", DATETIMEPIKER1testbooking.Value.Date)
        cmd.Parameters.AddWithValue("?", txtaccountname.Text)
        cmd.Parameters.AddWithValue("?", ComboBox3.Text)
        cmd.Parameters.AddWithValue("?", cmbaccounttype.Text)
        cmd.Parameters.AddWithValue("?", txtmob1.Text)
        cmd.Parameters.AddWithValue("?", cmbselectdoct.Text)
        cmd.Parameters.AddWithValue("?", cmbmeettime.Text)
        cmd.Parameters.AddWithValue("?", txtremarks.Text)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If txtaccountname.Text = "" Then
            MsgBox("< Please Enter Name >")
            txtaccountname.Select()
            Exit Sub
        End If
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDbCommand("insert into appointmententry (serialno,dateentry,accountname,apptype,accounttype,mob1,doctorname,meettime,remarks) values (?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtidno.Text))
                appointmentvalues()
                cmd.ExecuteNonQuery()
                appointmentnext()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDbCommand("update appointmententry set dateentry=?,accountname=?,apptype=?,accounttype=?,mob1=?,doctorname=?,meettime=?,remarks=? where serialno=?", cnt)
                appointmentvalues()
                cmd.Parameters.AddWithValue("?", Val(txtidno.Text))
                cmd.ExecuteNonQuery()
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If MsgBox("S U C C E S S - D E L E T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDbCommand("delete from appointmententry where serialno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtidno.Text))
                cmd.ExecuteNonQuery()
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
