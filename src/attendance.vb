' Records and reviews daily attendance on a Windows Forms screen through a shared connection
' object. Loading the form fills a name list from the employname table. One button builds a grid
' row for each employee, and clicking a row flips its mark between "A" and "P". Another button
' inserts every grid row into attanedance inside one transaction, and a third reloads the grid
' with saved rows for one report date. All handlers reuse connection.cmd and connection.reader, so
' each reader must be closed before the next command runs.
Imports System.Data.OleDb
Public Class attendance

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DataGridView1att.Rows.Clear()
        connection.cmd = New Data.OleDb.OleDbCommand("select * from employname", connection.cnt)
        connection.reader = connection.cmd.ExecuteReader
        Do While connection.reader.Read
            ' Columns 0, 4 and 2 of employname fill the first three cells. The date and both time
            ' cells take the same DateTimePicker1 value, and the mark starts as "A".
            Dim row() As Object = {connection.reader.Item(0), connection.reader.Item(4), connection.reader.Item(2), DateTimePicker1.Value.ToString("dd-MMM-yyyy"), DateTimePicker1.Value.ToString("hh:mm:ss tt"), DateTimePicker1.Value.ToString("hh:mm:ss tt"), "A"}
            With DataGridView1att.Rows
                .Add(row)
            End With
        Loop
        connection.reader.Close()
       
      
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1att.CellClick
        ' Header clicks report RowIndex -1, so the toggle only acts on data rows.
        If e.RowIndex < 0 Then Exit Sub
        ' Any value other than "A", including an empty cell, becomes "A".
        If DataGridView1att.CurrentRow.Cells(6).Value = "A" Then
            DataGridView1att.CurrentRow.Cells(6).Value = "P"
        Else
            DataGridView1att.CurrentRow.Cells(6).Value = "A"
        End If

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1att.CellContentClick

    End Sub
    

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If MsgBox("S U C C E S S - E N T R Y", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes Then
            Dim tran As OleDbTransaction = Nothing
            Try
                tran = connection.cnt.BeginTransaction()
                For datain As Integer = 0 To DataGridView1att.Rows.Count - 1
                   
                    ' A fresh command per row stops parameters from earlier rows from piling up,
                    ' since AddWithValue only appends.
                    connection.cmd = New Data.OleDb.OleDbCommand("insert into attanedance values(?,?,?,?,?,?,?)", connection.cnt)
                    connection.cmd.Transaction = tran
                    For cellIndex As Integer = 0 To 6
                        Dim cellValue As Object = DataGridView1att.Rows(datain).Cells(cellIndex).Value
                        ' OleDb placeholders are positional, so the seven cells bind in column
                        ' order, and an empty cell is sent as DBNull.
                        connection.cmd.Parameters.AddWithValue("?", If(cellValue, DBNull.Value))
                    Next cellIndex
                    connection.cmd.ExecuteNonQuery()

                   
                Next datain
                tran.Commit()
                ' The grid is cleared only after every row is inserted. On an error, no rows are
                ' saved and the grid is kept.
                DataGridView1att.Rows.Clear()
            Catch ex As Exception
                ' Rollback runs only if the transaction began and still holds its connection.
                If tran IsNot Nothing AndAlso tran.Connection IsNot Nothing Then
                    tran.Rollback()
                End If
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    Private Sub attendance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            connection.cmd = New Data.OleDb.OleDbCommand("select * from employname", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read
                cmbpersonname.Items.Add(connection.reader.Item(4))
            Loop
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
       
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


        Try

            DataGridView1att.Rows.Clear()
            ' Both ends of the range use the same picked date, so only rows for that single day
            ' match.
            connection.cmd = New Data.OleDb.OleDbCommand("select * from attanedance where dateatt between #" & DateTimePicker2report.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker2report.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read
                ' The seven columns are copied in stored order, which is the same layout that
                ' Button2 inserts.
                Dim row() As Object = {connection.reader.Item(0), connection.reader.Item(1), connection.reader.Item(2), connection.reader.Item(3), connection.reader.Item(4), connection.reader.Item(5), connection.reader.Item(6)}
                With DataGridView1att.Rows
                    .Add(row)
                End With
            Loop
            connection.reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try



    End Sub
End Class
