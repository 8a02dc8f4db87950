Imports System.Data.OleDb
''' <summary>
''' Diagnosis and treatment names: the diagnosticname rows that the IPD service, the package setup
''' (group PACKAGE), the OPD (group DAYS) and the operation register (group OPERATION) list, with
''' the net charge they look up by name. The callers preset cmbdiagnosticgroup; groupnameunderentry
''' adds new TREATMENT/DIAGNOSIS groups to both group lists.
''' </summary>
Public Class diagnosticname

    Private Sub diagnosticname_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmbdiagnosticgroup.Items.Clear()
            cmbgroupedit.Items.Clear()
            For Each q In {"select deprtmentname from departmententry where rednoedit='TREATMENT/DIAGNOSIS'", "select distinct diagnosticgroup from diagnosticname"}
                cmd = New OleDbCommand(q, cnt)
                reader = cmd.ExecuteReader
                While reader.Read
                    If Not IsDBNull(reader(0)) AndAlso Not cmbdiagnosticgroup.Items.Contains(reader(0)) Then
                        cmbdiagnosticgroup.Items.Add(reader(0))
                        cmbgroupedit.Items.Add(reader(0))
                    End If
                End While
                reader.Close()
            Next
            diagnosisnext()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' Ids continue after the highest stored one, as the default lists number them.
    Sub diagnosisnext()
        txtdiagnosticname.Text = ""
        txtdiagnosticcode.Text = ""
        txtdiagnosticcharge.Text = "0"
        txttex.Text = "0"
        txtnetdiagnosticcost.Text = "0"
        txtremarks.Text = ""
        txtspldoctor.Text = "No"
        cmd = New OleDbCommand("select max(diagnosticid)+1 from diagnosticname", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                txtdiagnosticid.Text = 1
            Else
                txtdiagnosticid.Text = reader(0)
            End If
        End While
        reader.Close()
        DataGridView1diagnosis.Rows.Clear()
        cmd = New OleDbCommand("select diagnosticid,diagnosticname,diagnosticgroup,netdiagnosticcost from diagnosticname order by diagnosticid asc", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1diagnosis.Rows.Add(reader(0), reader(1), reader(2), reader(3))
        End While
        reader.Close()
        txtdiagnosticname.Select()
    End Sub

    Private Sub txtdiagnosticcharge_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdiagnosticcharge.TextChanged, txttex.TextChanged
        txtnetdiagnosticcost.Text = Val(txtdiagnosticcharge.Text) + Val(txtdiagnosticcharge.Text) * Val(txttex.Text) / 100
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If txtdiagnosticname.Text = "" Then
            MsgBox("< Please Enter Name >")
            txtdiagnosticname.Select()
            Exit Sub
        End If
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDbCommand("insert into diagnosticname (diagnosticid,diagnosticname,diagnosticcode,diagnosticcharge,tex,netdiagnosticcost,diagnosticgroup,remarks,spldoctor) values (?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtdiagnosticid.Text))
                cmd.Parameters.AddWithValue("?", txtdiagnosticname.Text)
                cmd.Parameters.AddWithValue("?", txtdiagnosticcode.Text)
                cmd.Parameters.AddWithValue("?", Val(txtdiagnosticcharge.Text))
                cmd.Parameters.AddWithValue("?", txttex.Text)
                cmd.Parameters.AddWithValue("?", Val(txtnetdiagnosticcost.Text))
                cmd.Parameters.AddWithValue("?", cmbdiagnosticgroup.Text)
                cmd.Parameters.AddWithValue("?", txtremarks.Text)
                cmd.Parameters.AddWithValue("?", txtspldoctor.Text)
                cmd.ExecuteNonQuery()
                diagnosisnext()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
