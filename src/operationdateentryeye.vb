Imports System.Data.OleDb
''' <summary>
''' Eye operation dates: the operationdateentry rows that operationdatereport lists. The report
''' opens it with the next entry number for a new entry, or with the entry number of a listed row
''' and chkbilledit checked, then calls operationentryshow and patientregnoshow to load it.
''' </summary>
Public Class operationdateentryeye

    Private Sub operationdateentryeye_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DateTimePicker1entry.Value = Now
        DateTimePicker1operation.Value = Now
        Try
            cmbpatientregno.Items.Clear()
            cmd = New OleDbCommand("select distinct regid from registration order by regid desc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbpatientregno.Items.Add(reader(0))
            End While
            reader.Close()
            cmboperationnametype.Items.Clear()
            cmd = New OleDbCommand("select diagnosticname from diagnosticname where diagnosticgroup='OPERATION'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmboperationnametype.Items.Add(reader(0))
            End While
            reader.Close()
            cmbrefbydoctor.Items.Clear()
            cmd = New OleDbCommand("select doctorname from doctornameentry order by doctorname asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbrefbydoctor.Items.Add(reader(0))
            End While
            reader.Close()
            operationclear()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub operationclear()
        cmbpatientregno.Text = ""
        txtpatientbillno.Text = ""
        txtpatientname.Text = ""
        txtupdatemobno.Text = ""
        txtoperationtime.Text = ""
        txtoperationamt.Text = 0
        txtotherextraamt.Text = 0
        cmd = New OleDbCommand("select max(entryno+1) from operationdateentry", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            txtentryno.Text = If(IsDBNull(reader(0)), 1, reader(0))
        End While
        reader.Close()
        cmbpatientregno.Select()
    End Sub

    Private Sub amounts_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtoperationamt.TextChanged, txtotherextraamt.TextChanged
        txttotalnetamt.Text = Val(txtoperationamt.Text) + Val(txtotherextraamt.Text)
    End Sub

    ' Loads the entry whose number is in txtentryno.
    Public Sub operationentryshow()
        Try
            cmd = New OleDbCommand("select entrydate,operationdate,operationtime,patientregno,patientbillno,patientname,operationnametype,operationamt,otherextraamt,refbydoctor,updatemobno from operationdateentry where entryno=?", cnt)
            cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                DateTimePicker1entry.Value = reader(0)
                DateTimePicker1operation.Value = reader(1)
                txtoperationtime.Text = reader(2) & ""
                cmbpatientregno.Text = reader(3) & ""
                txtpatientbillno.Text = reader(4) & ""
                txtpatientname.Text = reader(5) & ""
                cmboperationnametype.Text = reader(6) & ""
                txtoperationamt.Text = Val(reader(7) & "")
                txtotherextraamt.Text = Val(reader(8) & "")
                cmbrefbydoctor.Text = reader(9) & ""
                txtupdatemobno.Text = reader(10) & ""
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' Fills the patient's name, bill number and doctor from the registration of the reg no; the
    ' mobile only where none is typed.
    Public Sub patientregnoshow()
        Try
            cmd = New OleDbCommand("select namepatient,regbillno,refby,mob1 from registration where regid=? order by regbillno asc", cnt)
            cmd.Parameters.AddWithValue("?", Val(cmbpatientregno.Text))
            reader = cmd.ExecuteReader
            While reader.Read
                txtpatientname.Text = reader(0) & ""
                txtpatientbillno.Text = reader(1) & ""
                cmbrefbydoctor.Text = reader(2) & ""
                If txtupdatemobno.Text = "" Then txtupdatemobno.Text = reader(3) & ""
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbpatientregno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpatientregno.SelectedIndexChanged
        patientregnoshow()
    End Sub

    Private Sub cmbpatientregno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbpatientregno.KeyDown
        If e.KeyCode = Keys.Enter Then
            patientregnoshow()
            txtupdatemobno.Select()
        End If
    End Sub

    ' The entry's values after entryno, in the order both the insert and the update give them.
    Sub operationvalues()
        cmd.Parameters.AddWithValue("?", DateTimePicker1entry.Value.Date)
        cmd.Parameters.AddWithValue("?", DateTimePicker1operation.Value.Date)
        cmd.Parameters.AddWithValue("?", txtoperationtime.Text)
        cmd.Parameters.AddWithValue("?", cmbpatientregno.Text)
        cmd.Parameters.AddWithValue("?", txtpatientbillno.Text)
        cmd.Parameters.AddWithValue("?", txtpatientname.Text)
        cmd.Parameters.AddWithValue("?", cmboperationnametype.Text)
        cmd.Parameters.AddWithValue("?", Val(txtoperationamt.Text))
        cmd.Parameters.AddWithValue("?", Val(txtotherextraamt.Text))
        cmd.Parameters.AddWithValue("?", Val(txttotalnetamt.Text))
        cmd.Parameters.AddWithValue("?", cmbrefbydoctor.Text)
        cmd.Parameters.AddWithValue("?", txtupdatemobno.Text)
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        If txtpatientname.Text = "" Then
            MsgBox("< Please Select Reg No >")
            cmbpatientregno.Select()
            Exit Sub
        End If
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDbCommand("insert into operationdateentry (entryno,entrydate,operationdate,operationtime,patientregno,patientbillno,patientname,operationnametype,operationamt,otherextraamt,totalnetamt,refbydoctor,updatemobno) values (?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                operationvalues()
                cmd.ExecuteNonQuery()
                txtentryno.Items.Add(txtentryno.Text)
                operationclear()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub btnupdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnupdate.Click
        If MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDbCommand("update operationdateentry set entrydate=?,operationdate=?,operationtime=?,patientregno=?,patientbillno=?,patientname=?,operationnametype=?,operationamt=?,otherextraamt=?,totalnetamt=?,refbydoctor=?,updatemobno=? where entryno=?", cnt)
                operationvalues()
                cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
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
                cmd = New OleDbCommand("delete from operationdateentry where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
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
