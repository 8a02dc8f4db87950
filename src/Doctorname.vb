Imports System.Data.OleDb
''' <summary>
''' Referring doctors: the doctornameentry rows that every "Ref by" list reads (second column the
''' name), with the qualification, type, room, fee and fee validity the registration and the
''' prints look up by name. Doctortype adds new types to cmbdoctortype and cmbtypeedit.
''' </summary>
Public Class Doctorname

    Private Sub Doctorname_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmbdoctortype.Items.Clear()
            cmbtypeedit.Items.Clear()
            cmd = New OleDbCommand("select * from doctortype", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbdoctortype.Items.Add(reader(1))
                cmbtypeedit.Items.Add(reader(1))
            End While
            reader.Close()
            gridfill()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        doctorclear()
    End Sub

    Sub doctorclear()
        txtdoctorname.Text = ""
        txtqualification.Text = ""
        txtmob2.Text = ""
        txtroomno.Text = "0"
        txtdoctorfee.Text = "0"
        txtpecrntage.Text = "0"
        txtvalidedays.Text = "0"
        txtdoctorname.Select()
    End Sub

    Sub gridfill()
        DataGridView1doctorname.Rows.Clear()
        cmd = New OleDbCommand("select doctorname,qualification,mob2 from doctornameentry order by doctorname asc", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1doctorname.Rows.Add(reader(0), reader(1), reader(2))
        End While
        reader.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If txtdoctorname.Text = "" Then
            MsgBox("< Please Enter Doctor Name >")
            txtdoctorname.Select()
            Exit Sub
        End If
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDbCommand("insert into doctornameentry (qualification,doctorname,roomno,typeof,doctorfee,mob2,pecrntage,validedays) values (?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", txtqualification.Text)
                cmd.Parameters.AddWithValue("?", txtdoctorname.Text)
                cmd.Parameters.AddWithValue("?", txtroomno.Text)
                cmd.Parameters.AddWithValue("?", cmbdoctortype.Text)
                cmd.Parameters.AddWithValue("?", Val(txtdoctorfee.Text))
                cmd.Parameters.AddWithValue("?", txtmob2.Text)
                cmd.Parameters.AddWithValue("?", txtpecrntage.Text)
                cmd.Parameters.AddWithValue("?", Val(txtvalidedays.Text))
                cmd.ExecuteNonQuery()
                gridfill()
                doctorclear()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
