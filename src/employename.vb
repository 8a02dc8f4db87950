' Fills an employee entry form when it loads, reading registration ids, shift types, salary heads,
' deduction heads and branch area names through the shared cmd, reader and cnt objects. Each query
' sits in its own Try block, so a failing one shows its message and loading goes on with the next.
' The salary and deduction grids are filled before the next free id is put into cmbregid, so their
' third column carries the combo text from before that step.
Imports System.Data.OleDb
Partial Public Class employename
    Inherits System.Windows.Forms.Form

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub empolyname_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        btnEdit.Hide()
        btnDelete.Hide()

        DateTimePicker1appliedon.Select()
        Try

            cmd = New OleDbCommand("select empolynameid from employname order by empolynameid asc", cnt)

            ' ExecuteReader needs cnt to be open already, and each reader is closed before the
            ' next command reuses the shared reader field.
            reader = cmd.ExecuteReader
            While reader.Read
                cmbregid.Items.Add(reader.Item(0))
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            cmd = New OleDbCommand("select * from shiftmaster", cnt)

            reader = cmd.ExecuteReader
            While reader.Read
                cmbshifttype.Items.Add(reader.Item(0))


            End While

            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            cmd = New OleDbCommand("select * from salarymaster", cnt)

            reader = cmd.ExecuteReader
            While reader.Read

                ' Each salary head starts with an amount of 0.0.
                DataGridView2salaryhead.Rows.Add(reader.Item(0), 0.0, cmbregid.Text)

            End While

            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            cmd = New OleDbCommand("select * from deducationmaster", cnt)

            reader = cmd.ExecuteReader
            While reader.Read

                DataGridView1deducation.Rows.Add(reader.Item(0), reader.Item(1), cmbregid.Text)

            End While

            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
       
        Try
            cmd = New OleDbCommand("select max(empolynameid)+1 from employname", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ' An empty table makes max return NULL, so the id starts at 1; if the highest id
                ' is 41, the combo shows 42.
                If IsDBNull(reader.Item(0)) Then cmbregid.Text = 1 Else cmbregid.Text = reader.Item(0)
            End While
            reader.Close()
            ' This shares its Try block with the id query, so if that query fails the branch names
            ' are not loaded.
            cmd = New OleDbCommand("select areaname from headqtr ", cnt)
            reader = cmd.ExecuteReader


            While reader.Read
                cmbbranchname.Items.Add(reader.Item(0))

            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
      
    End Sub
End Class
