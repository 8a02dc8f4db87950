Imports System.Data.OleDb

''' <summary>
''' Commission rate of a doctor (or lab) for a test, in table commissionentry, as the sample bill
''' and the commission reports read it (accountname, testname, testamt). The new-entry menu shows
''' Save (Button4); the update menu shows Update (Button3) and Delete (Button5) for the row
''' picked in the grid.
''' </summary>
Public Class commissionentry

    Private Sub commissionentry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmd = New OleDbCommand("select doctorname from doctornameentry", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbaccountname.Items.Add(reader(0))
            End While
            reader.Close()
            cmd = New OleDbCommand("select accname from accountnameentry where accgroup='BRANCH'", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbaccountname.Items.Add(reader(0))
            End While
            reader.Close()
            cmd = New OleDbCommand("select testname from testname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                cmbtestname.Items.Add(reader(0))
            End While
            reader.Close()
            Call list()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the rates and puts the next entry number (one past the highest, 1 on an empty
    ''' table) in txtentryno.
    ''' </summary>
    Public Sub list()
        DataGridView1.Rows.Clear()
        cmd = New OleDbCommand("select entryno,accountname,testname,testamt from commissionentry", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            DataGridView1.Rows.Add(reader(0), reader(1), reader(2), reader(3))
        End While
        reader.Close()
        cmd = New OleDbCommand("select max(entryno)+1 from commissionentry", cnt)
        reader = cmd.ExecuteReader
        While reader.Read
            If IsDBNull(reader(0)) Then
                txtentryno.Text = 1
            Else
                txtentryno.Text = reader(0)
            End If
        End While
        reader.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDbCommand("insert into commissionentry(entryno,accountname,testname,testamt) values(?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                cmd.Parameters.AddWithValue("?", cmbaccountname.Text)
                cmd.Parameters.AddWithValue("?", cmbtestname.Text)
                cmd.Parameters.AddWithValue("?", Val(txttestamt.Text))
                cmd.ExecuteNonQuery()
                Call list()
                cmbtestname.Text = ""
                txttestamt.Text = ""
                cmbtestname.Select()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 Then
            txtentryno.Text = DataGridView1.Rows(e.RowIndex).Cells(0).Value
            cmbaccountname.Text = DataGridView1.Rows(e.RowIndex).Cells(1).Value
            cmbtestname.Text = DataGridView1.Rows(e.RowIndex).Cells(2).Value
            txttestamt.Text = DataGridView1.Rows(e.RowIndex).Cells(3).Value
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If MsgBox("S U C C E S S - U P D A T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDbCommand("update commissionentry set accountname=?,testname=?,testamt=? where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", cmbaccountname.Text)
                cmd.Parameters.AddWithValue("?", cmbtestname.Text)
                cmd.Parameters.AddWithValue("?", Val(txttestamt.Text))
                cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                cmd.ExecuteNonQuery()
                Call list()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If MsgBox("S U C C E S S - D E L E T E", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                cmd = New OleDbCommand("delete from commissionentry where entryno=?", cnt)
                cmd.Parameters.AddWithValue("?", Val(txtentryno.Text))
                cmd.ExecuteNonQuery()
                Call list()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

End Class
